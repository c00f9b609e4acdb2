Public Class AuswertungTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        SpeicherTests.Neustart() ' leave fresh windows for the other tests
    End Sub

    <Fact>
    Public Sub StatistikJeKampfrichterNachZweiKaempfen()
        SpeicherTests.ZweiKaempfe()
        Dim au = MyProject.Forms.Auswertung
        au.Show()
        au.B_Aktual.PerformClick()
        ' Anna: main referee of fight 1 (0:30) with one heavy error (an H where nothing was), assistant in fight 2 (1:00).
        Assert.Equal({"Anna", "1", "1", "10", "00:30", "1", "20"},
                     {au.TB_KR_A_Aus.Text, au.TB_HKR_A_FGes.Text, au.TB_HKR_A_SF.Text, au.TB_HKR_A_FP.Text, au.TB_HKR_A_Z.Text, au.TB_HKR_A_K.Text, au.TB_HKR_A_FP_Z.Text})
        Assert.Equal({"0", "01:00", "1", "10", "01:30", "2"},
                     {au.TB_AR_A_FGes.Text, au.TB_AR_A_Z.Text, au.TB_AR_A_K.Text, au.TB_Ges_A_FP.Text, au.TB_Ges_A_Z.Text, au.TB_Ges_A_K.Text})
        ' Bert: assistant in both fights; Carl: assistant, then main referee of fight 2, no errors.
        Assert.Equal({"01:30", "2", "0"}, {au.TB_AR_B_Z.Text, au.TB_AR_B_K.Text, au.TB_Ges_B_FP.Text})
        Assert.Equal({"01:00", "1", "00:30", "0"}, {au.TB_HKR_C_Z.Text, au.TB_HKR_C_K.Text, au.TB_AR_C_Z.Text, au.TB_Ges_C_FGes.Text})
    End Sub

    <Fact>
    Public Sub BemerkungenWerdenFuerDenGewaehltenKRGespeichert()
        SpeicherTests.ZweiKaempfe()
        Dim au = MyProject.Forms.Auswertung
        au.Show()
        au.B_Bemerk_KR.PerformClick()
        Dim bem = MyProject.Forms.Bemerkungen
        Assert.True(bem.Visible)
        Assert.Equal({"Anna", "Bert", "Carl"}, bem.CB_Soft_KR.Items.Cast(Of String))
        bem.CB_Soft_KR.SelectedItem = "Bert"
        bem.ChB_Soft_KL_1g.Checked = True
        bem.ChB_Soft_H_2r.Checked = True
        bem.ChB_Soft_TF_3g.Checked = True
        bem.ChB_Soft_TF_3r.Checked = True ' refused: + is already ticked
        bem.TB_Soft_Text.Text = "ruhig und klar"
        bem.B_Soft_OK.PerformClick()
        Assert.Equal({"+", "-", "+", "", "ruhig und klar"}, {au.Soft_KL_1(2), au.Soft_H_2(2), au.Soft_TF_3(2), au.Soft_A_1(2), au.Soft_Prosa(2)})
        Assert.Null(au.Soft_Prosa(1))

        ' Choosing another referee and back shows what was stored, also where their marks differ.
        bem.CB_Soft_KR.SelectedItem = "Anna"
        Assert.False(bem.ChB_Soft_KL_1g.Checked)
        bem.ChB_Soft_KL_1r.Checked = True : bem.B_Soft_OK.PerformClick()
        bem.CB_Soft_KR.SelectedItem = "Bert"
        Assert.True(bem.ChB_Soft_KL_1g.Checked And bem.ChB_Soft_H_2r.Checked)
        Assert.False(bem.ChB_Soft_KL_1r.Checked)
        Assert.Equal("ruhig und klar", bem.TB_Soft_Text.Text)
    End Sub

    <Fact>
    Public Sub KaempfeZeigenDieAufrufeJeSitzAuchNachDemLaden()
        Dim b = SpeicherTests.ZweiKaempfe()
        ' Fight 3 (Carl, Bert, Anna as in fight 2): all three give a right Waza-ari.
        b.RB_Beob_alle_KR.Checked = True
        b.B_Ww.PerformClick() : b.B_OK_Beob.PerformClick()
        b.TB_SEK.Text = "45" : b.B_nächstK.PerformClick()
        Dim f1 = MyProject.Forms.Form1
        Dim autosave = Path.GetFullPath(f1.savepfad & "autosave_2024_Landesmeisterschaft_Pfalz_U18_M2_Beob_Otto-" & f1.offen & ".krs")
        For Each geladen In {False, True}
            If geladen Then
                SpeicherTests.Neustart()
                MyProject.Forms.speicher.Show()
                SpeicherTests.AnswerFileDialog(autosave)
                MyProject.Forms.speicher.Button2.PerformClick()
            End If
            MyProject.Forms.Auswertung.Show()
            MyProject.Forms.Auswertung.B_Bemerk_KR.PerformClick()
            Dim bem = MyProject.Forms.Bemerkungen
            ' Anna: main referee of fight 1 (newest main-referee row), right assistant of fight 3 (row below the current fight 4).
            bem.CB_Soft_KR.SelectedItem = "Anna"
            bem.B_Kämpfe.PerformClick()
            Assert.Equal({"Ww", "Hw (Kawa)=N", "", "", "Ww"},
                         {bem.TB_Kämpfe_HKR_8_1.Text, bem.TB_Kämpfe_HKR_8_2.Text, bem.TB_Kämpfe_HKR_7_1.Text, bem.TB_Kämpfe_AR_15_1.Text, bem.TB_Kämpfe_AR_14_1.Text})
            ' Carl: main referee of fights 3 and 2.
            bem.CB_Soft_KR.SelectedItem = "Carl"
            bem.B_Kämpfe.PerformClick()
            Assert.Equal({"Ww", "Ww"}, {bem.TB_Kämpfe_HKR_7_1.Text, bem.TB_Kämpfe_HKR_6_1.Text})
        Next
    End Sub
End Class
