Public Class OpenCopyrightTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        SpeicherTests.Neustart() ' leave fresh windows for the other tests
    End Sub

    <Fact>
    Public Sub OeffnenStelltGespeicherteBeobachtungWiederHer()
        SpeicherTests.ZweiKaempfe() ' the second fight's end autosaves into Ablage
        Dim datei = Path.GetFullPath("Ablage/autosave_2024_Landesmeisterschaft_Pfalz_U18_M2_Beob_Otto-" & MyProject.Forms.Form1.offen & ".krs")
        SpeicherTests.Neustart()
        ' The answer is set up before the click, because the file dialog opens inside open_Load
        ' and blocks until answered.
        SpeicherTests.AnswerFileDialog(datei)
        MyProject.Forms.Form1.TSMenu2.PerformClick()
        ' open closes itself as soon as loading returns.
        Assert.False(MyProject.Forms.open.Visible)
        Assert.Equal({"Carl", "Otto"}, {MyProject.Forms.VEinstellungen.C, MyProject.Forms.VEinstellungen.Beobachter})
        Assert.Equal("3. Kampf", MyProject.Forms.Beobachtung.TB_Kampf.Text)
        Assert.True(MyProject.Forms.Form1.TSMenu4.Enabled)
    End Sub

    <Fact>
    Public Sub CopyrightZeigtNameVersionUndNutzungsbestimmungen()
        ' The language is set to German first, so sprache returns the German texts checked below.
        MyProject.Forms.optionen.lang = "de"
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.TSMenu11.PerformClick()
        Dim c = MyProject.Forms.Copyright
        Assert.True(c.Visible)
        Assert.Equal({"Copyright und Nutzungsbestimmungen", "Kampfrichterbeobachtung", "Version 2.3.1"}, {c.Text, c.Label1.Text, c.Label2.Text})
        Assert.StartsWith("© 2017 by ", c.Label3.Text)
        Assert.Contains("ohne Gewähr", c.TB_Nutzung.Text)
        c.B_OK.PerformClick()
        ' The form was shown without a dialog, so B_OK's Close also disposes it.
        Assert.True(c.IsDisposed)
    End Sub
End Class
