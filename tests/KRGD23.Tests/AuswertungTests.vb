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

        ' Choosing another referee and back shows what was stored.
        bem.CB_Soft_KR.SelectedItem = "Anna"
        Assert.False(bem.ChB_Soft_KL_1g.Checked)
        bem.CB_Soft_KR.SelectedItem = "Bert"
        Assert.True(bem.ChB_Soft_KL_1g.Checked And bem.ChB_Soft_H_2r.Checked)
        Assert.Equal("ruhig und klar", bem.TB_Soft_Text.Text)
    End Sub
End Class
