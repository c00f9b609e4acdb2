
' Turnier (VEinstellungen), createlists und das Internet-Update der Kampfrichterliste.
Public Class TurnierTests
    ' Ein frisches Turnier-Fenster (Standardinstanz), angezeigt, Texte deutsch.
    Private Shared Function Turnier() As VEinstellungen
        MyProject.Forms.optionen.lang = "de"
        ' Setting the default instance to Nothing discards the old form, so the next access builds
        ' a fresh one without selections left over from earlier tests.
        MyProject.Forms.VEinstellungen = Nothing
        MyProject.Forms.VEinstellungen.Show()
        Return MyProject.Forms.VEinstellungen
    End Function

    ' Führt aktion aus, schließt die MessageBox, die dabei erscheint, und gibt ihren Text zurück.
    Friend Shared Function Meldung(aktion As Action) As String
        Dim text As String = Nothing
        Dim t As New Timer With {.Interval = 100}
        ' The tick handler runs in the message loop of the modal box while aktion is still
        ' blocked. It finds the box by its form type name and reads the shown text from a
        ' non-public field.
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                               If box Is Nothing Then Return
                               t.Stop()
                               text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                               box.Close()
                           End Sub
        t.Start()
        ' If no box appears, text stays Nothing and the timer is disposed once aktion returns.
        aktion()
        t.Dispose()
        Return text
    End Function

    ' Wartet, bis ein Ersatz-Server auf dem Port annimmt.
    Friend Shared Sub WarteAufServer(port As Integer)
        ' There are up to 50 attempts with 100 ms pauses, about five seconds in all. If no
        ' connection succeeds, the method returns without error, and the following steps fail on
        ' their own.
        For i As Integer = 1 To 50
            Try
                Using c As New TcpClient("127.0.0.1", port)
                End Using
                Exit Sub
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    ' Führt aktion aus, sobald createlists als Dialog offen ist.
    Private Shared Sub ImDialog(aktion As Action(Of createlists))
        ' ImDialog must be called before Button1 is clicked, because that click opens createlists
        ' as a dialog and blocks until the dialog closes. Polling on Visible catches the moment it
        ' is open.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If Not MyProject.Forms.createlists.Visible Then Return
                               t.Stop()
                               aktion(MyProject.Forms.createlists)
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub NiveausAusDerKampfrichterlisteJeEinmal()
        ' Each level appears once and in this order, even though the judge list has several
        ' entries per level.
        Assert.Equal({"DJB", "Pfalz", "Rheinhessen", "Saarland", "Südwest"}, Turnier().CB_VNiveau.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub MeisterschaftenUndTurniereFuerDasNiveau()
        Dim v = Turnier()
        v.CB_VNiveau.SelectedItem = "Pfalz"
        Assert.Equal({"Landesmeisterschaft", "Bezirksmeisterschaft"}, v.CB_VArt.Items.Cast(Of String))
        ' Checking ChB_VT replaces the championship types with tournament types for the same
        ' level.
        v.ChB_VT.Checked = True
        Assert.Equal({"Sichtungsturnier", "Vereinsturnier"}, v.CB_VArt.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub LeeresPflichtfeldMeldetUndHaeltAn()
        Dim v = Turnier()
        v.CB_VNiveau.SelectedItem = "Pfalz"
        v.CB_VKlasse.Text = "U18"
        Assert.Equal("Bitte alle Pflichtfelder ausfüllen.", Meldung(Sub() v.B_OK_V.PerformClick()))
        ' The failed event OK keeps the judges group hidden, so no judge fields can be filled yet.
        Assert.False(v.GB_KR.Visible)
        ' Ohne Anzahl der Kampfrichter meldet das Gesamt-OK dasselbe.
        v.CB_VArt.Text = "Landesmeisterschaft" : v.B_OK_V.PerformClick()
        Assert.Equal("Bitte alle Pflichtfelder ausfüllen.", Meldung(Sub() v.B_OK_Ein.PerformClick()))
    End Sub

    <Fact>
    Public Sub CreatelistsFuelltDieKampfrichterfelder()
        Dim v = Turnier()
        v.CB_VNiveau.SelectedItem = "Pfalz"
        v.CB_VArt.Text = "Landesmeisterschaft"
        v.CB_VKlasse.Text = "U18"
        v.B_OK_V.PerformClick()
        v.CB_AnzKR.SelectedItem = "3"
        ' Only two names are checked in the dialog, and they fill A and B in order. The third
        ' field keeps the name typed in by hand.
        v.CB_KR_C_Ein.Text = "Gast Richter"
        ImDialog(Sub(c)
                     Assert.Equal({"Gisela Entwurf", "Heinz Schablone"}, c.CLB_KR.Items.Cast(Of String))
                     c.CLB_KR.SetItemChecked(0, True)
                     c.CLB_KR.SetItemChecked(1, True)
                     c.B_OK.PerformClick()
                 End Sub)
        v.Button1.PerformClick()
        Assert.Equal({"Gisela Entwurf", "Heinz Schablone", "Gast Richter"}, {v.CB_KR_A_Ein.Text, v.CB_KR_B_Ein.Text, v.CB_KR_C_Ein.Text})
        ' Abbrechen ändert nichts.
        ImDialog(Sub(c)
                     c.CLB_KR.SetItemChecked(0, False)
                     ' The box is unchecked and then cancelled, so the names taken over earlier
                     ' must remain.
                     c.B_Abbrechen.PerformClick()
                 End Sub)
        v.Button1.PerformClick()
        Assert.Equal("Gisela Entwurf", v.CB_KR_A_Ein.Text)
        ' Nach Ändern übernimmt das Gesamt-OK auch die geänderte Veranstaltung.
        v.B_OK_Ein.PerformClick()
        ' The change button reopens the event part. The next total OK rebuilds Veranstaltung as
        ' type, level, class and "in " with an empty location, for example "Landesmeisterschaft
        ' Pfalz U21 in ", and it keeps judge A.
        v.B_ÄND_Ein.PerformClick()
        v.CB_VKlasse.Text = "U21"
        v.B_OK_Ein.PerformClick()
        Assert.Equal({"Landesmeisterschaft Pfalz U21 in ", "Gisela Entwurf"}, {v.Veranstaltung, v.A})
    End Sub

    ' "Ja" im Internet-Update: mit dem Ersatz-Server (stubs/judge-lists) und ohne ihn.
    <Fact>
    Public Sub InternetUpdateErsetztDieListeMitServer()
        ' The update overwrites the local judge list, so its bytes are saved and written back in
        ' the Finally block.
        Dim vorher = File.ReadAllBytes("downloaded.php")
        Dim stubs = "../../../../../stubs/judge-lists/"
        Dim server = Process.Start(New ProcessStartInfo("python3", stubs & "server.py " & stubs & "liste.xml") With {.UseShellExecute = False})
        Try
            ' The test waits for the stub server on port 80 before clicking, so the update's
            ' request finds it listening.
            WarteAufServer(80)
            MyProject.Forms.optionen.lang = "de"
            MyProject.Forms.InternetUpdate.Show()
            Assert.Equal("Die Kampfrichterliste wurde aktualisiert.", Meldung(Sub() MyProject.Forms.InternetUpdate.Button1.PerformClick()))
            ' A fresh Turnier window reads the replaced list, so its levels now come from the
            ' stub's liste.xml.
            Assert.Equal({"DJB", "Hessen", "Südwest"}, Turnier().CB_VNiveau.Items.Cast(Of String))
        Finally
            ' Killing the server and waiting for it to exit frees the port before the next test,
            ' and the file is then restored.
            server.Kill()
            server.WaitForExit()
            File.WriteAllBytes("downloaded.php", vorher)
        End Try
    End Sub

    <Fact>
    Public Sub InternetUpdateOhneServerMeldetUndBehaeltDieListe()
        Dim vorher = File.ReadAllBytes("downloaded.php")
        MyProject.Forms.optionen.lang = "de"
        MyProject.Forms.InternetUpdate.Show()
        Assert.Equal("Keine Verbindung zum Server.", Meldung(Sub() MyProject.Forms.InternetUpdate.Button1.PerformClick()))
        ' The byte-for-byte comparison shows that a failed connection leaves the local list
        ' untouched.
        Assert.Equal(vorher, File.ReadAllBytes("downloaded.php"))
    End Sub
End Class
