' A Windows Forms dialog where the user picks one of up to eight entries named in the
' VEinstellungen slots A to H, marks each criterion with a plus or minus checkbox pair, and adds
' free text. On load, the combo box is filled from the non-empty slots. On OK, soft_kr_bestimmung
' first turns the chosen text into a slot number 1 to 8 in the shared field Soft_KR, and every
' write into the Auswertung arrays then uses that number as its index. The CheckedChanged handlers
' at the end keep the KL_1 to KL_6 pairs from having both boxes checked at once.
Partial Public Class Bemerkungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only non-empty slots are added, so a combo item's position need not match its slot number.
    ''' For example, if B is empty, C is the second item but stands for slot 3. This is why
    ''' soft_kr_bestimmung matches on text rather than on the selected index.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption begins with Form1.offen, so each open instance shows that value ahead of the
        ' fixed German title.
        Me.Text = Form1.offen.ToString & "| Eingabemaske für das Fazit jeder individuellen KR-Beobachtung"
        GB_Kämpfe.Visible = False
        If VEinstellungen.A <> "" Then CB_Soft_KR.Items.Add(VEinstellungen.A)
        If VEinstellungen.B <> "" Then CB_Soft_KR.Items.Add(VEinstellungen.B)
        If VEinstellungen.C <> "" Then CB_Soft_KR.Items.Add(VEinstellungen.C)
        If VEinstellungen.D <> "" Then CB_Soft_KR.Items.Add(VEinstellungen.D)
        If VEinstellungen.EE <> "" Then CB_Soft_KR.Items.Add(VEinstellungen.EE)
        If VEinstellungen.F <> "" Then CB_Soft_KR.Items.Add(VEinstellungen.F)
        If VEinstellungen.G <> "" Then CB_Soft_KR.Items.Add(VEinstellungen.G)
        If VEinstellungen.H <> "" Then CB_Soft_KR.Items.Add(VEinstellungen.H)
    End Sub


    ''' <summary>
    ''' Compares the combo text with each slot in order, and each match overwrites the one before.
    ''' If A and D hold the same name, Soft_KR ends as 4. If nothing matches, for example when the
    ''' user typed text that is in no slot, Soft_KR keeps whatever value it already held.
    ''' </summary>
    Private Sub soft_kr_bestimmung()
        If VEinstellungen.A = CB_Soft_KR.Text Then Soft_KR = 1
        If VEinstellungen.B = CB_Soft_KR.Text Then Soft_KR = 2
        If VEinstellungen.C = CB_Soft_KR.Text Then Soft_KR = 3
        If VEinstellungen.D = CB_Soft_KR.Text Then Soft_KR = 4
        If VEinstellungen.EE = CB_Soft_KR.Text Then Soft_KR = 5
        If VEinstellungen.F = CB_Soft_KR.Text Then Soft_KR = 6
        If VEinstellungen.G = CB_Soft_KR.Text Then Soft_KR = 7
        If VEinstellungen.H = CB_Soft_KR.Text Then Soft_KR = 8
    End Sub


    ''' <summary>
    ''' Writes the checkbox state of every criterion and the free text into the Auswertung arrays,
    ''' all at the index found for the selected entry.
    ''' </summary>
    Private Sub B_Soft_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Soft_OK.Click

        ' Must run before any write, because every assignment below indexes with Soft_KR. Without
        ' it, the marks would land on the previously resolved entry.
        Call soft_kr_bestimmung()
        ' Each pair maps to three states: the g box gives "+", the r box gives "-", and neither
        ' checked clears the slot to "". If both boxes of a pair are checked, the r assignment
        ' runs second and "-" is what remains.
        If ChB_Soft_KL_1g.Checked = True Then Auswertung.Soft_KL_1(Soft_KR) = "+"
        If ChB_Soft_KL_1r.Checked = True Then Auswertung.Soft_KL_1(Soft_KR) = "-"
        If ChB_Soft_KL_1g.Checked = False And ChB_Soft_KL_1r.Checked = False Then Auswertung.Soft_KL_1(Soft_KR) = ""

        If ChB_Soft_KL_2g.Checked = True Then Auswertung.Soft_KL_2(Soft_KR) = "+"
        If ChB_Soft_KL_2r.Checked = True Then Auswertung.Soft_KL_2(Soft_KR) = "-"
        If ChB_Soft_KL_2g.Checked = False And ChB_Soft_KL_2r.Checked = False Then Auswertung.Soft_KL_2(Soft_KR) = ""

        If ChB_Soft_KL_3g.Checked = True Then Auswertung.Soft_KL_3(Soft_KR) = "+"
        If ChB_Soft_KL_3r.Checked = True Then Auswertung.Soft_KL_3(Soft_KR) = "-"
        If ChB_Soft_KL_3g.Checked = False And ChB_Soft_KL_3r.Checked = False Then Auswertung.Soft_KL_3(Soft_KR) = ""

        If ChB_Soft_KL_4g.Checked = True Then Auswertung.Soft_KL_4(Soft_KR) = "+"
        If ChB_Soft_KL_4r.Checked = True Then Auswertung.Soft_KL_4(Soft_KR) = "-"
        If ChB_Soft_KL_4g.Checked = False And ChB_Soft_KL_4r.Checked = False Then Auswertung.Soft_KL_4(Soft_KR) = ""

        If ChB_Soft_KL_5g.Checked = True Then Auswertung.Soft_KL_5(Soft_KR) = "+"
        If ChB_Soft_KL_5r.Checked = True Then Auswertung.Soft_KL_5(Soft_KR) = "-"
        If ChB_Soft_KL_5g.Checked = False And ChB_Soft_KL_5r.Checked = False Then Auswertung.Soft_KL_5(Soft_KR) = ""

        If ChB_Soft_KL_6g.Checked = True Then Auswertung.Soft_KL_6(Soft_KR) = "+"
        If ChB_Soft_KL_6r.Checked = True Then Auswertung.Soft_KL_6(Soft_KR) = "-"
        If ChB_Soft_KL_6g.Checked = False And ChB_Soft_KL_6r.Checked = False Then Auswertung.Soft_KL_6(Soft_KR) = ""

        If ChB_Soft_KL_7g.Checked = True Then Auswertung.Soft_KL_7(Soft_KR) = "+"
        If ChB_Soft_KL_7r.Checked = True Then Auswertung.Soft_KL_7(Soft_KR) = "-"
        If ChB_Soft_KL_7g.Checked = False And ChB_Soft_KL_7r.Checked = False Then Auswertung.Soft_KL_7(Soft_KR) = ""

        If ChB_Soft_KL_8g.Checked = True Then Auswertung.Soft_KL_8(Soft_KR) = "+"
        If ChB_Soft_KL_8r.Checked = True Then Auswertung.Soft_KL_8(Soft_KR) = "-"
        If ChB_Soft_KL_8g.Checked = False And ChB_Soft_KL_8r.Checked = False Then Auswertung.Soft_KL_8(Soft_KR) = ""

        If ChB_Soft_KL_9g.Checked = True Then Auswertung.Soft_KL_9(Soft_KR) = "+"
        If ChB_Soft_KL_9r.Checked = True Then Auswertung.Soft_KL_9(Soft_KR) = "-"
        If ChB_Soft_KL_9g.Checked = False And ChB_Soft_KL_9r.Checked = False Then Auswertung.Soft_KL_9(Soft_KR) = ""

        ' The TF, A and H groups below follow the same three-state rule as the KL pairs, each
        ' filling its own Auswertung array at the same Soft_KR index.
        If ChB_Soft_TF_1g.Checked = True Then Auswertung.Soft_TF_1(Soft_KR) = "+"
        If ChB_Soft_TF_1r.Checked = True Then Auswertung.Soft_TF_1(Soft_KR) = "-"
        If ChB_Soft_TF_1g.Checked = False And ChB_Soft_TF_1r.Checked = False Then Auswertung.Soft_TF_1(Soft_KR) = ""


        If ChB_Soft_TF_2g.Checked = True Then Auswertung.Soft_TF_2(Soft_KR) = "+"
        If ChB_Soft_TF_2r.Checked = True Then Auswertung.Soft_TF_2(Soft_KR) = "-"
        If ChB_Soft_TF_2g.Checked = False And ChB_Soft_TF_2r.Checked = False Then Auswertung.Soft_TF_2(Soft_KR) = ""


        If ChB_Soft_TF_3g.Checked = True Then Auswertung.Soft_TF_3(Soft_KR) = "+"
        If ChB_Soft_TF_3r.Checked = True Then Auswertung.Soft_TF_3(Soft_KR) = "-"
        If ChB_Soft_TF_3g.Checked = False And ChB_Soft_TF_3r.Checked = False Then Auswertung.Soft_TF_3(Soft_KR) = ""


        If ChB_Soft_A_1g.Checked = True Then Auswertung.Soft_A_1(Soft_KR) = "+"
        If ChB_Soft_A_1r.Checked = True Then Auswertung.Soft_A_1(Soft_KR) = "-"
        If ChB_Soft_A_1g.Checked = False And ChB_Soft_A_1r.Checked = False Then Auswertung.Soft_A_1(Soft_KR) = ""


        If ChB_Soft_A_2g.Checked = True Then Auswertung.Soft_A_2(Soft_KR) = "+"
        If ChB_Soft_A_2r.Checked = True Then Auswertung.Soft_A_2(Soft_KR) = "-"
        If ChB_Soft_A_2g.Checked = False And ChB_Soft_A_2r.Checked = False Then Auswertung.Soft_A_2(Soft_KR) = ""


        If ChB_Soft_H_1g.Checked = True Then Auswertung.Soft_H_1(Soft_KR) = "+"
        If ChB_Soft_H_1r.Checked = True Then Auswertung.Soft_H_1(Soft_KR) = "-"
        If ChB_Soft_H_1g.Checked = False And ChB_Soft_H_1r.Checked = False Then Auswertung.Soft_H_1(Soft_KR) = ""


        If ChB_Soft_H_2g.Checked = True Then Auswertung.Soft_H_2(Soft_KR) = "+"
        If ChB_Soft_H_2r.Checked = True Then Auswertung.Soft_H_2(Soft_KR) = "-"
        If ChB_Soft_H_2g.Checked = False And ChB_Soft_H_2r.Checked = False Then Auswertung.Soft_H_2(Soft_KR) = ""

        If ChB_Soft_H_3g.Checked = True Then Auswertung.Soft_H_3(Soft_KR) = "+"
        If ChB_Soft_H_3r.Checked = True Then Auswertung.Soft_H_3(Soft_KR) = "-"
        If ChB_Soft_H_3g.Checked = False And ChB_Soft_H_3r.Checked = False Then Auswertung.Soft_H_3(Soft_KR) = ""

        If ChB_Soft_H_4g.Checked = True Then Auswertung.Soft_H_4(Soft_KR) = "+"
        If ChB_Soft_H_4r.Checked = True Then Auswertung.Soft_H_4(Soft_KR) = "-"
        If ChB_Soft_H_4g.Checked = False And ChB_Soft_H_4r.Checked = False Then Auswertung.Soft_H_4(Soft_KR) = ""

        ' The text box content is stored as typed, so an empty box overwrites any earlier text for
        ' this entry with an empty string.
        Auswertung.Soft_Prosa(Soft_KR) = TB_Soft_Text.Text

    End Sub

    ''' <summary>
    ''' Checking r while g is already checked unchecks r again at once, so the box the user just
    ''' clicked is refused. That reset raises CheckedChanged once more, but the second call only
    ''' sets False on a box that is already False, so no further event follows and there is no loop.
    ''' </summary>
    Private Sub ChB_Soft_KL_1r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_1r.CheckedChanged
        If ChB_Soft_KL_1g.Checked = True Then ChB_Soft_KL_1r.Checked = False
    End Sub

    ''' <summary>
    ''' Mirror of the r handler: if r is already checked, a click on g is undone. The user must
    ''' clear r before g can be set.
    ''' </summary>
    Private Sub ChB_Soft_KL_1g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_1g.CheckedChanged
        If ChB_Soft_KL_1r.Checked = True Then ChB_Soft_KL_1g.Checked = False
    End Sub

    ''' <summary>
    ''' The same exclusion holds for pairs KL_2 to KL_6. In each pair, whichever box is already
    ''' checked wins, and the other box's handler resets itself.
    ''' </summary>
    Private Sub ChB_Soft_KL_2g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_2g.CheckedChanged
        If ChB_Soft_KL_2r.Checked = True Then ChB_Soft_KL_2g.Checked = False
    End Sub

    Private Sub ChB_Soft_KL_2r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_2r.CheckedChanged
        If ChB_Soft_KL_2g.Checked = True Then ChB_Soft_KL_2r.Checked = False
    End Sub

    Private Sub ChB_Soft_KL_3g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_3g.CheckedChanged
        If ChB_Soft_KL_3r.Checked = True Then ChB_Soft_KL_3g.Checked = False
    End Sub

    Private Sub ChB_Soft_KL_3r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_3r.CheckedChanged
        If ChB_Soft_KL_3g.Checked = True Then ChB_Soft_KL_3r.Checked = False
    End Sub

    Private Sub ChB_Soft_KL_4g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_4g.CheckedChanged
        If ChB_Soft_KL_4r.Checked = True Then ChB_Soft_KL_4g.Checked = False
    End Sub

    Private Sub ChB_Soft_KL_4r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_4r.CheckedChanged
        If ChB_Soft_KL_4g.Checked = True Then ChB_Soft_KL_4r.Checked = False
    End Sub

    Private Sub ChB_Soft_KL_5g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_5g.CheckedChanged
        If ChB_Soft_KL_5r.Checked = True Then ChB_Soft_KL_5g.Checked = False
    End Sub

    Private Sub ChB_Soft_KL_5r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_5r.CheckedChanged
        If ChB_Soft_KL_5g.Checked = True Then ChB_Soft_KL_5r.Checked = False
    End Sub

    ''' <summary>
    ''' Last guarded pair. The OK handler's three-state logic relies on at most one box per pair
    ''' being checked, and these handlers enforce that for pairs 1 to 6.
    ''' </summary>
    Private Sub ChB_Soft_KL_6g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_6g.CheckedChanged
        If ChB_Soft_KL_6r.Checked = True Then ChB_Soft_KL_6g.Checked = False
    End Sub

    Private Sub ChB_Soft_KL_6r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_6r.CheckedChanged
        If ChB_Soft_KL_6g.Checked = True Then ChB_Soft_KL_6r.Checked = False
    End Sub

End Class
