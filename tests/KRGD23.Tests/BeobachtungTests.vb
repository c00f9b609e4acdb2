
''' <summary>
''' Drives the Beobachtung window through its own buttons, as a user would. Bereit fills the Turnier
''' fields of VEinstellungen and starts a fight with Anna as main referee, Bert as left assistant
''' and Carl as right assistant. Klick checks that each button is visible and enabled before
''' pressing it, so a step the window hides or disables fails the test. The first test uses the
''' shared default form and a temporary save folder, and follows entries, counters, fight end, time
''' format and autosave. The other two use their own instances, disposed in Finally; the last also
''' changes two shared options and puts them back.
''' </summary>
Public Class BeobachtungTests
    ' The Turnier window as the user confirms it: three referees A-C (slots 1-3 main, 9-11 assistant).
    Private Shared Function Bereit(b As Beobachtung) As Beobachtung
        Dim v = MyProject.Forms.VEinstellungen
        v.A = "Anna" : v.B = "Bert" : v.C = "Carl" : v.D = "" : v.EE = "" : v.F = "" : v.G = "" : v.H = ""
        v.Beobachter = "Otto" : v.Matte = "1" : v.Veran = "DEM_Maenner" : v.DATUM = New Date(2024, 5, 1)
        b.Show()
        ' Each seat box gets one of the names set above; B_Start_KR then opens the first fight
        ' with this line-up.
        b.CB_Beob_HKR.Text = "Anna" : b.CB_Beob_AR_L.Text = "Bert" : b.CB_Beob_AR_R.Text = "Carl"
        b.B_Start_KR.PerformClick()
        Return b
    End Function

    Private Shared Sub Klick(ParamArray knoepfe() As Button)
        For Each k In knoepfe
            ' The assertion message is the button's Name, so a failure shows which step of the
            ' sequence was not available.
            Assert.True(k.Visible And k.Enabled, k.Name)
            k.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub KampfMitDreiKRWirdAufgenommenBestaetigtUndGesichert()
        ' The folder gets a unique name and a trailing separator, because savepfad is put directly
        ' in front of the file name (see the File.Exists check below).
        Dim ablage = Path.Combine(Path.GetTempPath(), "krgd-beob-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(ablage)
        ' The old save path is kept so it can be put back at the end.
        Dim altePfad = MyProject.Forms.Form1.savepfad
        MyProject.Forms.Form1.savepfad = ablage
        Dim b = Bereit(MyProject.Forms.Beobachtung)
        ' Action 1 right for each referee, action 2 wrong with a detail, action 3 a Shido (both assistants at once).
        Klick(b.B_Ww, b.B_OK_Beob)
        ' With the left assistant's seat chosen, the entry goes to BEOB(1, 2, n), not to the main
        ' referee's boxes.
        b.RB_Beob_AR_L.Checked = True : Klick(b.B_Ww, b.B_OK_Beob)
        b.RB_Beob_AR_R.Checked = True : Klick(b.B_Ww, b.B_OK_Beob)
        ' No seat is chosen here, yet the entry lands in TB_aktK_HKR_A2, so after each OK the seat
        ' falls back to the main referee. The order Hw, Kawa, FALSCH, N gives "Hw (Kawa)=N".
        Klick(b.B_Hw, b.B_Kawa, b.B_FALSCH_Beob, b.B_N, b.B_OK_Beob)
        ' Here the correct call comes before FALSCH, giving "N=Sr (Rol)", the reverse of the row
        ' above.
        b.RB_Beob_AR_L.Checked = True : Klick(b.B_N, b.B_FALSCH_Beob, b.B_Sr, b.B_Rolle, b.B_OK_Beob)
        b.RB_Beob_AR_R.Checked = True : Klick(b.B_Sw, b.B_Griff, b.B_FALSCH_Beob, b.B_N, b.B_OK_Beob)
        Klick(b.B_Sr, b.B_FA, b.B_OK_Beob)
        ' One entry with both assistants fills BEOB(1, 2, 3) and BEOB(1, 3, 3) with the same "Sr
        ' (FA)".
        b.RB_Beob_beide_AR.Checked = True : Klick(b.B_Sr, b.B_FA, b.B_OK_Beob)

        Assert.Equal({"Ww", "Hw (Kawa)=N", "Sr (FA)"}, {b.TB_aktK_HKR_A1.Text, b.TB_aktK_HKR_A2.Text, b.TB_aktK_HKR_A3.Text})
        Assert.Equal({"Ww", "N=Sr (Rol)", "Sr (FA)"}, {b.BEOB(1, 2, 1), b.BEOB(1, 2, 2), b.BEOB(1, 2, 3)})
        Assert.Equal({"Ww", "Sw (Griff)=N", "Sr (FA)"}, {b.BEOB(1, 3, 1), b.BEOB(1, 3, 2), b.BEOB(1, 3, 3)})
        ' Index 1 is Anna's main-referee slot; 10 and 11 are Bert's and Carl's assistant slots
        ' (slots 9 to 11 for seats A to C).
        Assert.Equal({1, 1, 1, 0}, {b.HN(1), b.HN_Kawa(1), b.SF(1), b.LF(1)})
        Assert.Equal({1, 1, 1}, {b.NS(10), b.NS_Rol(10), b.LF(10)})
        Assert.Equal({1, 1, 1}, {b.SN(11), b.SN_Griff(11), b.LF(11)})

        ' Only seconds are given, so KAMPFZEIT(1) becomes "00:03", with both parts padded to two
        ' digits.
        b.TB_SEK.Text = "3"
        Klick(b.B_nächstK)
        Assert.Equal("2. Kampf", b.TB_Kampf.Text)
        ' Once the fight ends, each seat is stored as the referee's letter (A to C), not as the
        ' name.
        Assert.Equal({"A", "B", "C", "00:03"}, {b.BEOB_HKR(1), b.BEOB_ARL(1), b.BEOB_ARR(1), b.KAMPFZEIT(1)})
        ' Name parts are the year of DATUM, Veran, "M" with Matte, "Beob_" with Beobachter, and
        ' Form1.offen.
        Assert.True(File.Exists(ablage & "autosave_2024_DEM_Maenner_M1_Beob_Otto-" & MyProject.Forms.Form1.offen & ".krs"))
        ' A fight of ten minutes or more keeps its two minute digits.
        Klick(b.B_Ww, b.B_OK_Beob)
        b.TB_MIN.Text = "12" : b.TB_SEK.Text = "5" : Klick(b.B_nächstK)
        Assert.Equal("12:05", b.KAMPFZEIT(2))
        Directory.Delete(ablage, True)
        MyProject.Forms.Form1.savepfad = altePfad
    End Sub

    <Fact>
    Public Sub DetailZaehltNurImUntertypDerBelastetenKR()
        ' A new instance, so the Dispose in Finally leaves the shared default form alone.
        Dim b = Bereit(New Beobachtung)
        Try
            ' This entry is charged to both assistants; the next two fall back to the main
            ' referee, slot 1.
            b.RB_Beob_beide_AR.Checked = True : Klick(b.B_Hr, b.B_Judogi, b.B_FALSCH_Beob, b.B_N, b.B_OK_Beob)
            Klick(b.B_N, b.B_FALSCH_Beob, b.B_Sw, b.B_def, b.B_OK_Beob)
            Klick(b.B_Sw, b.B_J_Knie, b.B_FALSCH_Beob, b.B_N, b.B_OK_Beob)

            ' The Judogi detail is counted under HN_SON only at the two assistants' slots, not at
            ' slot 1.
            Assert.Equal({0, 1, 1}, {b.HN_SON(1), b.HN_SON(10), b.HN_SON(11)})
            Assert.Equal({1, 1}, {b.NS(1), b.NS_Def(1)})
            Assert.Equal(1, b.SN(1))
            ' Sw with the knee detail raises SN(1) but none of these six SN_ counters.
            Assert.Equal(0, b.SN_FA(1) + b.SN_Def(1) + b.SN_Rol(1) + b.SN_MR(1) + b.SN_Griff(1) + b.SN_SON(1))
        Finally
            b.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub KlickAufEintragNimmtFehlerDiesesKRZurueck()
        ' "ohne Koka" with Yuko: Yw instead of N is a light error.
        Dim koka = MyProject.Forms.VEinstellungen.ChB_Koka, yuko = MyProject.Forms.optionen.Chb_NoYuko, ohneYuko = yuko.Checked
        koka.Checked = True
        yuko.Checked = False
        Dim b = Bereit(New Beobachtung)
        Try
            Klick(b.B_Hw, b.B_Kawa, b.B_FALSCH_Beob, b.B_N, b.B_OK_Beob)
            b.RB_Beob_AR_L.Checked = True : Klick(b.B_Yw, b.B_FALSCH_Beob, b.B_N, b.B_OK_Beob)
            b.RB_Beob_AR_R.Checked = True : Klick(b.B_Ww, b.B_OK_Beob)
            ' Bert's slot 10 counts the wrong Yw once in each of these three counters.
            Assert.Equal({1, 1, 1}, {b.YN(10), b.LF(10), b.W(10)})
            Assert.Equal({1, 1}, {b.HN(1), b.HN_Kawa(1)})

            ' OnClick is protected on Control, so reflection is used to raise a text box's Click
            ' event.
            Dim onClick = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Clicking the left assistant's first box, then the main referee's, takes back each
            ' error: the counters return to zero and only the ARL box is emptied.
            onClick.Invoke(b.TB_aktK_ARL_A1, {EventArgs.Empty})
            onClick.Invoke(b.TB_aktK_HKR_A1, {EventArgs.Empty})
            Assert.Equal({0, 0, 0}, {b.YN(10), b.LF(10), b.W(10)})
            Assert.Equal({0, 0}, {b.HN(1), b.HN_Kawa(1)})
            Assert.Equal({"", "Ww"}, {b.TB_aktK_ARL_A1.Text, b.TB_aktK_ARR_A1.Text})
            ' Clicking a box while another referee's button is checked stays on that box's action.
            Assert.Equal("1. Aktion", b.TB_Aktion.Text)
        Finally
            b.Dispose()
            koka.Checked = False
            yuko.Checked = ohneYuko
        End Try
    End Sub
End Class
