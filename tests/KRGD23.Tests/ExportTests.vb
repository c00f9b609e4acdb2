Public Class ExportTests
    Implements IDisposable

    ' filldata writes into the shared Beobachtung and VEinstellungen forms (colour names like "weiss"
    ' that a text box refuses); they are made anew for the tests that follow.
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Beobachtung = Nothing
        MyProject.Forms.VEinstellungen = Nothing
    End Sub

    ' Exports through the dialog's own button (7-Zip stand-in beside the program, sheet not opened,
    ' upload only when asked) and gives the cells of each row of Beobachtung\archive.ods.
    Private Shared Function Bogen(Optional upload As Boolean = False) As Xml.XmlNode()()
        MyProject.Forms.Form1.zielpfad = "Beobachtung"
        File.Delete("Beobachtung/archive.ods")
        Dim o = MyProject.Forms.OOexport
        o.Show()
        o.CheckBox1.Checked = False
        o.ChB_Upload.Checked = upload
        o.Button1.PerformClick()
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("7z", "x -so Beobachtung/archive.ods content.xml") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim xdoc As New Xml.XmlDocument With {.PreserveWhitespace = True}
        xdoc.Load(p.StandardOutput)
        Return xdoc.GetElementsByTagName("table:table-row").Cast(Of Xml.XmlNode).Select(Function(r) r.ChildNodes.Cast(Of Xml.XmlNode).ToArray).ToArray
    End Function

    <Theory>
    <InlineData(4)>
    <InlineData(5)>
    Public Sub SheetCarriesEventRefereesAndCalls(kr As Integer)
        MyProject.Forms.OOexport.filldata()
        MyProject.Forms.VEinstellungen.maxKR = kr
        MyProject.Forms.VEinstellungen.EE = "KR_E"
        Dim z = Bogen()
        Assert.Equal("Ringelpitz mit anfassen hier", z(1)(1).InnerText)
        Assert.Equal("de Cheffe selbst", z(3)(1).InnerText)
        Assert.Equal(If(kr = 5, "KR_E", "KR_D"), z(3 + kr)(1).InnerText)
        ' Fight i, referee row j (HKR, ARL, ARR) starts at row 6 + kr + (i - 1) * 3 + (j - 1).
        Dim k4 = z(6 + kr + 9)
        Assert.Equal({"4", "2:00", "L", "HKR", "C", "Yr=Ww", "N", "Kr", " "}, k4.Take(9).Select(Function(c) c.InnerText))
        ' The colours: cell style from ZFB, text style from FB.
        Assert.Matches("table:style-name=""ZFB_LightCoral"".*text:style-name=""FB_rot"">Yr=Ww<", k4(5).OuterXml)
        Assert.Equal({"ARR", "C", "Yw"}, z(6 + kr + 5).Skip(3).Take(3).Select(Function(c) c.InnerText))
        ' Fight 7 was not observed (Kampf(0) = 6): its cells are left blank.
        Assert.Equal({"7", " ", " ", "HKR", " ", " ", " "}, z(6 + kr + 18).Take(7).Select(Function(c) c.InnerText))
    End Sub

    <Fact>
    Public Sub ValuesAreTextEmptyIsBlankAndASecondExportStartsAfresh()
        Dim v = MyProject.Forms.VEinstellungen
        MyProject.Forms.OOexport.filldata()
        v.Veranstaltung = "Judo & Co <Süd>"
        v.Beobachter = ""
        Bogen()
        v.A = "Neu"
        Dim z = Bogen()
        Assert.Equal("Judo & Co <Süd>", z(1)(1).InnerText)
        Assert.Equal(" ", z(3)(1).InnerText)
        Assert.Equal("Neu", z(4)(1).InnerText)
    End Sub

    ' The upload logs in with settings.xml's ftpBenutzer/ftpPasswort (a local pyftpdlib as upload.example).
    <Fact>
    Public Sub UploadLogsInWithTheLoginOfTheSettings()
        Dim ordner = Path.Combine(Path.GetTempPath(), "krgd-ftp-test")
        Directory.CreateDirectory(ordner & "/kras/krgd")
        Dim einstellungen = File.ReadAllText("settings.xml")
        File.WriteAllText("settings.xml", einstellungen.Replace("ftpBenutzer=""upload.example"" ftpPasswort=""&lt;FTP_PASSWORD&gt;""", "ftpBenutzer=""pruefer"" ftpPasswort=""geheim"""))
        Dim server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p 21 -w -u pruefer -P geheim -d " & ordner) With {.UseShellExecute = False})
        Try
            TurnierTests.WarteAufServer(21)
            MyProject.Forms.OOexport.filldata()
            MyProject.Forms.VEinstellungen.Veran = "Kreisturnier"
            Bogen(upload:=True)
            Assert.Single(Directory.GetFiles(ordner & "/kras/krgd", "BEOB_*.ods"))
        Finally
            server.Kill()
            server.WaitForExit()
            File.WriteAllText("settings.xml", einstellungen)
            Directory.Delete(ordner, True)
        End Try
    End Sub
End Class
