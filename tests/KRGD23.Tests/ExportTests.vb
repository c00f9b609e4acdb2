Public Class ExportTests
    Implements IDisposable

    ' filldata writes into the shared Beobachtung and VEinstellungen forms (colour names like "weiss"
    ' that a text box refuses); they are made anew for the tests that follow.
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Beobachtung = Nothing
        MyProject.Forms.VEinstellungen = Nothing
    End Sub

    ' Fills a template's content.xml (unpacked with 7z from the file beside the tests) the way
    ' exportieren does and gives the cells of each row of the sheet.
    Private Shared Function Bogen(vorlage As String) As Xml.XmlNode()()
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("7z", "x -so " & vorlage & " content.xml") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim xdoc As New Xml.XmlDocument
        xdoc.Load(p.StandardOutput)
        MyProject.Forms.OOexport.ausfuellen(xdoc)
        Return xdoc.GetElementsByTagName("table:table-row").Cast(Of Xml.XmlNode).Select(Function(r) r.ChildNodes.Cast(Of Xml.XmlNode).ToArray).ToArray
    End Function

    <Theory>
    <InlineData(4, "BeobachtungSRC.ods")>
    <InlineData(5, "BeobachtungSRC5-2017.ods")>
    Public Sub SheetCarriesEventRefereesAndCalls(kr As Integer, vorlage As String)
        MyProject.Forms.OOexport.filldata()
        MyProject.Forms.VEinstellungen.maxKR = kr
        MyProject.Forms.VEinstellungen.EE = "KR_E"
        Dim z = Bogen(vorlage)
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
        Bogen("BeobachtungSRC.ods")
        v.A = "Neu"
        Dim z = Bogen("BeobachtungSRC.ods")
        Assert.Equal("Judo & Co <Süd>", z(1)(1).InnerText)
        Assert.Equal(" ", z(3)(1).InnerText)
        Assert.Equal("Neu", z(4)(1).InnerText)
    End Sub
End Class
