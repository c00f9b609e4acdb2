Imports System.IO.Compression

Public Class SpeicherTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        SpeicherTests.Neustart() ' leave fresh windows for the other tests
    End Sub

    ' Answers the next file dialog: types the path (when not "") and presses Open/Save, or presses Cancel for Nothing.
    Friend Shared Sub AnswerFileDialog(path As String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = "DialogForm")
                               If f Is Nothing Then Return
                               t.Stop()
                               Dim all = Alle(f)
                               If path <> "" Then all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                               all.OfType(Of Button).First(Function(b) If(path Is Nothing, b.Text = "Cancel", b.Text = "Open" Or b.Text = "Save")).PerformClick()
                           End Sub
        t.Start()
    End Sub

    Private Shared Function Alle(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each k As Control In c.Controls
            l.Add(k) : l.AddRange(Alle(k))
        Next
        Return l
    End Function

    ' From a fresh start: a confirmed Turnier with three referees and two observed fights (Anna, then Carl
    ' as main referee), the Beobachtung window standing at fight 3. Saves go to the test folder's Ablage.
    Friend Shared Function ZweiKaempfe() As Beobachtung
        Dim f1 = MyProject.Forms.Form1
        f1.Show()
        Neustart()
        Dim v = MyProject.Forms.VEinstellungen
        v.DATUM = New Date(2024, 3, 14) : v.Veran_M = "Landesmeisterschaft" : v.Veran_N = "Pfalz" : v.Veran_A = "U18" : v.Veran_O = "Speyer"
        v.Veranstaltung = "Landesmeisterschaft Pfalz U18 in Speyer" : v.Veran = "Landesmeisterschaft_Pfalz_U18" : v.Matte = "2" : v.maxKR = 3
        v.A = "Anna" : v.B = "Bert" : v.C = "Carl" : v.Beobachter = "Otto"
        f1.TSMenu4.Enabled = True : f1.TSMenu5.Enabled = True
        MyProject.Forms.speicher.Button1.Enabled = True
        Dim b = MyProject.Forms.Beobachtung
        b.Show()
        b.CB_Beob_HKR.Text = "Anna" : b.CB_Beob_AR_L.Text = "Bert" : b.CB_Beob_AR_R.Text = "Carl"
        b.B_Start_KR.PerformClick()
        ' Fight 1: a right Waza-ari, then an H (Hansoku-make) Anna gives where nothing was (Kawa): a heavy error.
        For Each k In {b.B_Ww, b.B_OK_Beob, b.B_Hw, b.B_Kawa, b.B_FALSCH_Beob, b.B_N, b.B_OK_Beob}
            k.PerformClick()
        Next
        b.TB_SEK.Text = "30" : b.B_nächstK.PerformClick()
        ' Fight 2: Carl and Anna swap places; Carl gives a right Waza-ari.
        b.Button1.PerformClick()
        For Each k In {b.B_Ww, b.B_OK_Beob}
            k.PerformClick()
        Next
        b.TB_MIN.Text = "1" : b.B_nächstK.PerformClick()
        Return b
    End Function

    ' What a restart leaves: fresh windows and the menus of an unconfirmed Turnier.
    Friend Shared Sub Neustart()
        MyProject.Forms.Beobachtung = Nothing : MyProject.Forms.Auswertung = Nothing
        MyProject.Forms.VEinstellungen = Nothing : MyProject.Forms.speicher = Nothing : MyProject.Forms.Bemerkungen = Nothing
        MyProject.Forms.Form1.TSMenu4.Enabled = False : MyProject.Forms.Form1.TSMenu5.Enabled = False
    End Sub

    <Fact>
    Public Sub GespeicherteBeobachtungLaedtNachNeustartWieder()
        ZweiKaempfe()
        MyProject.Forms.Auswertung.Soft_KL_1(2) = "+" : MyProject.Forms.Auswertung.Soft_Prosa(2) = "ruhig"
        Dim datei = Path.GetFullPath("Ablage/BEOB_2024_Landesmeisterschaft_Pfalz_U18_M2_Beob_Otto.krs")
        File.Delete(datei)
        Dim kultur = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' Saved and loaded under a German date format.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            MyProject.Forms.speicher.Show()
            AnswerFileDialog("") ' the proposed name in Ablage
            TurnierTests.Meldung(Sub() MyProject.Forms.speicher.Button1.PerformClick()) ' the "file created" note
            Using z As New GZipStream(File.OpenRead(datei), CompressionMode.Decompress)
                Dim x = XDocument.Load(z).Root
                Assert.Equal({"Beobachtung", "Otto"}, {x.Name.LocalName, x.@Beobachter})
            End Using

            Neustart()
            MyProject.Forms.speicher.Show()
            AnswerFileDialog(datei)
            MyProject.Forms.speicher.Button2.PerformClick()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultur
        End Try
        Dim v = MyProject.Forms.VEinstellungen, b = MyProject.Forms.Beobachtung, au = MyProject.Forms.Auswertung
        Assert.Equal({"Anna", "Bert", "Carl", "Landesmeisterschaft Pfalz U18 in Speyer"}, {v.A, v.B, v.C, v.Veranstaltung})
        Assert.Equal(New Date(2024, 3, 14), v.DATUM)
        Assert.True(v.Visible And b.Visible And MyProject.Forms.Form1.TSMenu5.Enabled)
        Assert.Equal({"3. Kampf", "Carl", "A", "C"}, {b.TB_Kampf.Text, b.CB_Beob_HKR.Text, b.BEOB_HKR(1), b.BEOB_HKR(2)})
        au.Show() : au.B_Aktual.PerformClick()
        Assert.Equal({"10", "00:30", "1"}, {au.TB_HKR_A_FP.Text, au.TB_HKR_A_Z.Text, au.TB_HKR_A_K.Text})
        Assert.Equal({"+", "ruhig"}, {au.Soft_KL_1(2), au.Soft_Prosa(2)})
        Assert.False(File.Exists(Path.ChangeExtension(datei, "xkr")))
    End Sub

    <Fact>
    Public Sub AbgebrochenerDialogSchreibtUndLaedtNichts()
        Dim b = ZweiKaempfe()
        Dim datei = "Ablage/BEOB_2024_Landesmeisterschaft_Pfalz_U18_M2_Beob_Otto.krs"
        File.Delete(datei)
        MyProject.Forms.speicher.Show()
        AnswerFileDialog(Nothing)
        MyProject.Forms.speicher.Button1.PerformClick()
        Assert.False(File.Exists(datei))
        AnswerFileDialog(Nothing)
        MyProject.Forms.speicher.Button2.PerformClick()
        ' A file that is not a saved observation is refused with a message.
        Dim fremd = Path.GetFullPath("Ablage/fremd.krs")
        File.WriteAllText(fremd, "kein gzip")
        AnswerFileDialog(fremd)
        Assert.NotNull(TurnierTests.Meldung(Sub() MyProject.Forms.speicher.Button2.PerformClick()))
        File.Delete(fremd)
        Assert.Same(b, MyProject.Forms.Beobachtung)
        Assert.False(b.IsDisposed)
        Assert.Equal("3. Kampf", b.TB_Kampf.Text)
    End Sub
End Class
