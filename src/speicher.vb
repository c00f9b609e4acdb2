Imports System.Linq
Imports System.Xml.Linq
Imports System.Xml
Imports System.IO.Path
Imports System.IO

''' <summary>
''' A small window with one button to save and one to load an observation. It writes the state of
''' VEinstellungen, Beobachtung and Auswertung to a gzip-compressed XML .krs file and restores it
''' from one.
''' </summary>
Public Class speicher
    ''' <summary>
    ''' These counters are shared by every loop in speichern and laden. Nested loops depend on j, i
    ''' and k being three different variables.
    ''' </summary>
    Dim i As Integer
    Dim j As Integer
    Dim k As Integer

    Dim di As DriveInfo
    Dim dir As New DirectoryInfo(".")
    Dim dir2 As New DirectoryInfo("c:\krgdtest")
    Dim dir3 As New DirectoryInfo("C:\Users\pridedor\Documents\Visual Studio 2005\Projects\KRGD_1\KRGD_1\bin\Debug\")
    Dim fil As New FileInfo("c:\windows\notepad.exe")
    Dim fil2 As FileInfo

    ''' <summary>
    ''' Proposes a file name from the event settings, lets the user confirm or change it, then
    ''' writes the observation and closes this window. If the dialog is cancelled, nothing is
    ''' written and the window stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' This runs before the dialog, so Veran_O has its spaces replaced even when the user
        ' cancels. It is changed in place, so the underscored form is what speichern writes into
        ' veran_o.
        VEinstellungen.Veran_O = Replace(VEinstellungen.Veran_O, " ", "_")
        ' Dateiname first holds only the proposed base name with no folder. After the dialog it is
        ' overwritten with the full path the user confirmed, and that full path is what speichern
        ' receives.
        Dim Dateiname As String
        ' Ort is only used to prefill the dialog. The user can still pick another folder or name,
        ' and speichern then writes to wherever the dialog's FileName points, not to savepfad.
        Dim Ort As String = Form1.savepfad
        ' The name is built from the year, Veran, Matte and Beobachter. For example, Veran "X",
        ' Matte "2" and Beobachter "Y" give BEOB_<year>_X_M2_Beob_Y.
        Dateiname = "BEOB_" & VEinstellungen.DATUM.Year.ToString & "_" & VEinstellungen.Veran.ToString & "_M" & VEinstellungen.Matte & "_Beob_" & VEinstellungen.Beobachter
        ' Ort is joined with no separator, so Form1.savepfad has to end with a backslash. The
        ' dialog adds .krs through DefaultExt only when the chosen name has no extension.
        SaveFileDialog1.FileName = Ort & Dateiname
        ' ShowDialog blocks until the user answers. Any result other than OK counts as a cancel,
        ' including closing the dialog with its title-bar button.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' FileName is read again here because the user may have changed the folder or the name
            ' in the dialog. The value proposed before is discarded.
            Dateiname = SaveFileDialog1.FileName
            ' speichern only closes its own streams and catches nothing. So an exception while
            ' writing leaves this handler at this call, the success message is not shown and the
            ' window stays open.
            Me.speichern(Dateiname)
            ' Text and caption are looked up by key through optionen.sprache, the same lookup
            ' speicher_Load uses for the window title and the button texts.
            MessageBox.Show(optionen.sprache("datei-erstellt"), optionen.sprache("fertig"), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            ' The window closes only after a completed save, so a failed save never hides it.
            ' laden also ends with Me.Close, so both the save path and the load path close this
            ' window once they succeed.
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Reads one attribute as text and converts it to a Double. Only the conversion is inside the
    ''' Try. A missing attribute makes GetNamedItem return Nothing, and reading .Value then throws
    ''' before the Try starts, so that case is not turned into 0.0.
    ''' </summary>
    Private Function getNamedAttributeAsDouble(ByRef node As XmlNode, ByVal key As String) As Double
        ' node is passed ByRef but is never reassigned here, so the caller's loop variable is
        ' unchanged when the function returns.
        Dim attr As String = node.Attributes.GetNamedItem(key).Value

        Try
            Return Convert.ToDouble(attr)
        Catch
            ' Every exception from the conversion ends here. The caller therefore cannot tell a
            ' stored 0 apart from a value that failed to parse.
            Return 0.0
        End Try

    End Function
    ''' <summary>
    ''' Builds the whole observation as one XML document, saves it to a temporary file, and writes
    ''' it gzip-compressed to filename. The element and attribute names written here are the ones
    ''' laden looks up, so both methods must change together.
    ''' </summary>
    Public Sub speichern(ByVal filename As String) ' für die funktion speichern unter
        ' All nodes are created through xmlBeob, the single document built below. Nodes made by
        ' its CreateElement and CreateAttribute belong to that document and are appended only
        ' inside it.
        Dim xmlBeob As XmlDocument
        Dim xmlBeobNode As XmlNode
        Dim xmlDatumAttr As XmlAttribute
        Dim xmlAttr As XmlAttribute
        Dim xmlVeranstaltungAttr As XmlAttribute
        Dim xmlBeobachterAttr As XmlAttribute
        Dim xmlVeranNode As XmlNode
        Dim xmlVeranAttr As XmlAttribute
        Dim xmlMatteNode As XmlNode
        Dim xmlMatteAttr As XmlAttribute
        Dim xmlOptionenNode As XmlNode
        Dim xmlChildNode As XmlNode
        Dim xmlNode As XmlNode
        Dim xmlAttribut As XmlAttribute
        ' zufall names the temporary XML file and datei is set to the same name. filename2
        ' receives the caller's target path unchanged.
        Dim zufall As String
        Dim datei As String
        Dim filename2 As String
        ' stream and zip have no initializer, so VB starts them as Nothing. The Finally block
        ' relies on that when a step fails before either of them is created.
        Dim stream As FileStream
        Dim zip As System.IO.Compression.GZipStream

        ' Beobachtung becomes the one root element. laden reaches it through DocumentElement and
        ' does not check its name.
        xmlBeob = New XmlDocument
        xmlBeobNode = xmlBeob.CreateElement("Beobachtung")
        xmlBeob.AppendChild(xmlBeobNode)

        xmlDatumAttr = xmlBeob.CreateAttribute("datum")
        ' This text is converted back to a date when loading, in laden, using the current culture.
        xmlDatumAttr.Value = VEinstellungen.DATUM.ToString
        xmlBeobNode.Attributes.Append(xmlDatumAttr)
        ' Veranstaltung and Beobachter sit on the root next to datum. Unlike datum they are plain
        ' text, so no conversion happens on either side.
        xmlVeranstaltungAttr = xmlBeob.CreateAttribute("Veranstaltung")
        xmlVeranstaltungAttr.Value = VEinstellungen.Veranstaltung
        xmlBeobNode.Attributes.Append(xmlVeranstaltungAttr)
        xmlBeobachterAttr = xmlBeob.CreateAttribute("Beobachter")
        xmlBeobachterAttr.Value = VEinstellungen.Beobachter
        xmlBeobNode.Attributes.Append(xmlBeobachterAttr)

        ' Veran is the first child of the root. laden matches children by name, so the order
        ' Veran, Optionen, Matte, Fehler, Zeit, SOFT, Kampf written here has no meaning for
        ' loading.
        xmlVeranNode = xmlBeob.CreateElement("Veran")
        xmlBeobNode.AppendChild(xmlVeranNode)

        ' One xmlVeranAttr variable serves all five attributes. Each CreateAttribute returns a new
        ' node and the previous node is already appended, so reassigning the variable removes
        ' nothing from the element.
        xmlVeranAttr = xmlBeob.CreateAttribute("veran")
        xmlVeranAttr.Value = VEinstellungen.Veran
        xmlVeranNode.Attributes.Append(xmlVeranAttr)
        xmlVeranAttr = xmlBeob.CreateAttribute("veran_m")
        xmlVeranAttr.Value = VEinstellungen.Veran_M
        xmlVeranNode.Attributes.Append(xmlVeranAttr)
        xmlVeranAttr = xmlBeob.CreateAttribute("veran_a")
        xmlVeranAttr.Value = VEinstellungen.Veran_A
        xmlVeranNode.Attributes.Append(xmlVeranAttr)
        xmlVeranAttr = xmlBeob.CreateAttribute("veran_n")
        xmlVeranAttr.Value = VEinstellungen.Veran_N
        xmlVeranNode.Attributes.Append(xmlVeranAttr)
        ' speichern itself does not change Veran_O. It writes whatever text the field holds at the
        ' moment of the call.
        xmlVeranAttr = xmlBeob.CreateAttribute("veran_o")
        xmlVeranAttr.Value = VEinstellungen.Veran_O
        xmlVeranNode.Attributes.Append(xmlVeranAttr)

        ' Optionen holds video and koka as text produced by ToString. laden assigns that text back
        ' to VEinstellungen.Video and koka and leaves VB to convert it to the fields' types.
        xmlOptionenNode = xmlBeob.CreateElement("Optionen")
        xmlBeobNode.AppendChild(xmlOptionenNode)

        xmlAttr = xmlBeob.CreateAttribute("video")
        xmlAttr.Value = VEinstellungen.Video.ToString
        xmlOptionenNode.Attributes.Append(xmlAttr)
        xmlAttr = xmlBeob.CreateAttribute("koka")
        xmlAttr.Value = VEinstellungen.koka.ToString
        xmlOptionenNode.Attributes.Append(xmlAttr)

        ' Matte carries the mat number, maxKR and the eight fields A to H. The field EE is stored
        ' under the attribute name E, and laden maps E back to EE. That is the only place in this
        ' element where attribute name and field name differ.
        xmlMatteNode = xmlBeob.CreateElement("Matte")
        xmlBeobNode.AppendChild(xmlMatteNode)

        ' nummer holds VEinstellungen.Matte, the same value Button1_Click puts after _M in the
        ' proposed file name.
        xmlMatteAttr = xmlBeob.CreateAttribute("nummer")
        xmlMatteAttr.Value = VEinstellungen.Matte
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("maxKR")
        xmlMatteAttr.Value = VEinstellungen.maxKR.ToString
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("A")
        xmlMatteAttr.Value = VEinstellungen.A
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("B")
        xmlMatteAttr.Value = VEinstellungen.B
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("C")
        xmlMatteAttr.Value = VEinstellungen.C
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("D")
        xmlMatteAttr.Value = VEinstellungen.D
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("E")
        xmlMatteAttr.Value = VEinstellungen.EE
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("F")
        xmlMatteAttr.Value = VEinstellungen.F
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("G")
        xmlMatteAttr.Value = VEinstellungen.G
        xmlMatteNode.Attributes.Append(xmlMatteAttr)
        xmlMatteAttr = xmlBeob.CreateAttribute("H")
        xmlMatteAttr.Value = VEinstellungen.H
        xmlMatteNode.Attributes.Append(xmlMatteAttr)

        ' Fehler gets one child per array, each with 24 numbered attributes. Counting the blocks
        ' below gives 81 children, so this element alone carries 81 × 24 = 1944 attributes.
        xmlNode = xmlBeob.CreateElement("Fehler")
        xmlBeobNode.AppendChild(xmlNode)

        ' The element name is Fehleranzahl while the attributes use the prefix FE and the array
        ' Beobachtung.FE. laden has to use the same pair of names.
        xmlChildNode = xmlBeob.CreateElement("Fehleranzahl")
        xmlNode.AppendChild(xmlChildNode)
        ' Every block under Fehler follows one pattern: an element named after the array, with
        ' attributes prefix & index for indexes 1 to 24 (FE1 to FE24 here). Index 0 is never
        ' saved. laden needs an If block with the same element name, prefix and range, so adding
        ' or renaming a field means changing both methods.
        i = 1
        Do Until i > 24
            ' i.ToString adds no leading zeros, so the names run FE1, FE2 up to FE24. laden builds
            ' the same strings in the same way, so an index of 5 is looked up as FE5, not FE05.
            xmlAttribut = xmlBeob.CreateAttribute("FE" & i.ToString)
            ' Value is a String, so each array entry is stored as its text form. laden receives
            ' text back and assigns it to the array, where VB converts it to the element type.
            xmlAttribut.Value = Beobachtung.FE(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        ' leichte_Fehler, mittlere_Fehler and schwere_Fehler use the prefixes LF, MF and SF for
        ' arrays of the same names.
        xmlChildNode = xmlBeob.CreateElement("leichte_Fehler")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("LF" & i.ToString)
            xmlAttribut.Value = Beobachtung.LF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("mittlere_Fehler")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("MF" & i.ToString)
            xmlAttribut.Value = Beobachtung.MF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("schwere_Fehler")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SF" & i.ToString)
            xmlAttribut.Value = Beobachtung.SF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' The three ..._Kämpfe blocks use LK, MK and SK. normale_Kämpfe writes MK, not NK, and NK
        ' is a separate element further down. Names containing ä are valid XML names and laden
        ' compares them as exact strings, so a file written with one spelling is not matched by
        ' code using another, such as Kaempfe.
        xmlChildNode = xmlBeob.CreateElement("leichte_Kämpfe")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("LK" & i.ToString)
            xmlAttribut.Value = Beobachtung.LK(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("normale_Kämpfe")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("MK" & i.ToString)
            xmlAttribut.Value = Beobachtung.MK(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("schwere_Kämpfe")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SK" & i.ToString)
            xmlAttribut.Value = Beobachtung.SK(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' Wertungen and Strafen store the arrays W and ST under the prefixes W and ST.
        xmlChildNode = xmlBeob.CreateElement("Wertungen")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("W" & i.ToString)
            xmlAttribut.Value = Beobachtung.W(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Strafen")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("ST" & i.ToString)
            xmlAttribut.Value = Beobachtung.ST(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        ' Form writes the array F with the prefix F, giving F1 to F24. Matte also has an attribute
        ' named F, but attribute names only need to be unique within one element, so the two never
        ' clash.
        xmlChildNode = xmlBeob.CreateElement("Form")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("F" & i.ToString)
            xmlAttribut.Value = Beobachtung.F(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        ' Rest, Fehlerpunkte and Aktionen store the arrays R, FP and AKT. In each case the element
        ' name differs from the prefix, and laden depends on both.
        xmlChildNode = xmlBeob.CreateElement("Rest")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("R" & i.ToString)
            xmlAttribut.Value = Beobachtung.R(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Fehlerpunkte")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("FP" & i.ToString)
            xmlAttribut.Value = Beobachtung.FP(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Aktionen")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("AKT" & i.ToString)
            xmlAttribut.Value = Beobachtung.AKT(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        ' From NK on, each element is named exactly like its array and its prefix, so NK holds NK1
        ' to NK24 taken from Beobachtung.NK. The 26 elements from NK to HN come in pairs with
        ' reversed letters, such as NK and KN. Each name in a pair is a separate array with its
        ' own element.
        xmlChildNode = xmlBeob.CreateElement("NK")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NK" & i.ToString)
            xmlAttribut.Value = Beobachtung.NK(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("KN")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("KN" & i.ToString)
            xmlAttribut.Value = Beobachtung.KN(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("KY")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("KY" & i.ToString)
            xmlAttribut.Value = Beobachtung.KY(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("YK")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("YK" & i.ToString)
            xmlAttribut.Value = Beobachtung.YK(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("YW")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("YW" & i.ToString)
            xmlAttribut.Value = Beobachtung.YW(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("WY")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("WY" & i.ToString)
            xmlAttribut.Value = Beobachtung.WY(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("WI")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("WI" & i.ToString)
            xmlAttribut.Value = Beobachtung.WI(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("IW")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("IW" & i.ToString)
            xmlAttribut.Value = Beobachtung.IW(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NY")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NY" & i.ToString)
            xmlAttribut.Value = Beobachtung.NY(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("YN")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("YN" & i.ToString)
            xmlAttribut.Value = Beobachtung.YN(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("KW")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("KW" & i.ToString)
            xmlAttribut.Value = Beobachtung.KW(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("WK")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("WK" & i.ToString)
            xmlAttribut.Value = Beobachtung.WK(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("YI")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("YI" & i.ToString)
            xmlAttribut.Value = Beobachtung.YI(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("IY")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("IY" & i.ToString)
            xmlAttribut.Value = Beobachtung.IY(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NW")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NW" & i.ToString)
            xmlAttribut.Value = Beobachtung.NW(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("WN")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("WN" & i.ToString)
            xmlAttribut.Value = Beobachtung.WN(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("KI")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("KI" & i.ToString)
            xmlAttribut.Value = Beobachtung.KI(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("IK")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("IK" & i.ToString)
            xmlAttribut.Value = Beobachtung.IK(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NI")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NI" & i.ToString)
            xmlAttribut.Value = Beobachtung.NI(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        ' INi is the only name in this group with a lowercase letter. Both the element name and
        ' the prefix keep that case so that laden's lookups for INi1 to INi24 find them.
        xmlChildNode = xmlBeob.CreateElement("INi")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("INi" & i.ToString)
            xmlAttribut.Value = Beobachtung.INi(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NV")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NV" & i.ToString)
            xmlAttribut.Value = Beobachtung.NV(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("VN")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("VN" & i.ToString)
            xmlAttribut.Value = Beobachtung.VN(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NS")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NS" & i.ToString)
            xmlAttribut.Value = Beobachtung.NS(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("SN")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SN" & i.ToString)
            xmlAttribut.Value = Beobachtung.SN(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NH")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NH" & i.ToString)
            xmlAttribut.Value = Beobachtung.NH(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("HN")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("HN" & i.ToString)
            xmlAttribut.Value = Beobachtung.HN(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' KAESHI follows the same pattern, with attributes KAESHI1 to KAESHI24 from
        ' Beobachtung.KAESHI.
        xmlChildNode = xmlBeob.CreateElement("KAESHI")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("KAESHI" & i.ToString)
            xmlAttribut.Value = Beobachtung.KAESHI(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' NS_Def to NS_SON and SN_Def to SN_SON form two groups of six with matching suffixes. The
        ' underscore is part of both the element name and the prefix, so index 5 of NS_Def is
        ' stored as NS_Def5.
        xmlChildNode = xmlBeob.CreateElement("NS_Def")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NS_Def" & i.ToString)
            xmlAttribut.Value = Beobachtung.NS_Def(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("NS_FA")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NS_FA" & i.ToString)
            xmlAttribut.Value = Beobachtung.NS_FA(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("NS_Griff")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NS_Griff" & i.ToString)
            xmlAttribut.Value = Beobachtung.NS_Griff(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("NS_MR")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NS_MR" & i.ToString)
            xmlAttribut.Value = Beobachtung.NS_MR(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("NS_Rol")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NS_Rol" & i.ToString)
            xmlAttribut.Value = Beobachtung.NS_Rol(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("NS_SON")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NS_SON" & i.ToString)
            xmlAttribut.Value = Beobachtung.NS_SON(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SN_Def")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SN_Def" & i.ToString)
            xmlAttribut.Value = Beobachtung.SN_Def(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SN_FA")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SN_FA" & i.ToString)
            xmlAttribut.Value = Beobachtung.SN_FA(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SN_Griff")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SN_Griff" & i.ToString)
            xmlAttribut.Value = Beobachtung.SN_Griff(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SN_MR")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SN_MR" & i.ToString)
            xmlAttribut.Value = Beobachtung.SN_MR(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SN_Rol")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SN_Rol" & i.ToString)
            xmlAttribut.Value = Beobachtung.SN_Rol(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SN_SON")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SN_SON" & i.ToString)
            xmlAttribut.Value = Beobachtung.SN_SON(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' SwSr, the three SON..F blocks and HANDZ each store one array under its own name, with
        ' the same 1 to 24 range.
        xmlChildNode = xmlBeob.CreateElement("SwSr")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SwSr" & i.ToString)
            xmlAttribut.Value = Beobachtung.SwSr(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SONLF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SONLF" & i.ToString)
            xmlAttribut.Value = Beobachtung.SONLF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SONMF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SONMF" & i.ToString)
            xmlAttribut.Value = Beobachtung.SONMF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("SONSF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("SONSF" & i.ToString)
            xmlAttribut.Value = Beobachtung.SONSF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("HANDZ")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("HANDZ" & i.ToString)
            xmlAttribut.Value = Beobachtung.HANDZ(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' NH_Div to NH_SON and HN_Div to HN_SON are two groups of four with the same suffixes.
        ' They are built the same way as the NS_ and SN_ groups, so NH_Kawa12 is index 12 of
        ' NH_Kawa.
        xmlChildNode = xmlBeob.CreateElement("NH_Div")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NH_Div" & i.ToString)
            xmlAttribut.Value = Beobachtung.NH_Div(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NH_Kawa")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NH_Kawa" & i.ToString)
            xmlAttribut.Value = Beobachtung.NH_Kawa(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NH_Unsp")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NH_Unsp" & i.ToString)
            xmlAttribut.Value = Beobachtung.NH_Unsp(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("NH_SON")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("NH_SON" & i.ToString)
            xmlAttribut.Value = Beobachtung.NH_SON(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("HN_Div")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("HN_Div" & i.ToString)
            xmlAttribut.Value = Beobachtung.HN_Div(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("HN_Kawa")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("HN_Kawa" & i.ToString)
            xmlAttribut.Value = Beobachtung.HN_Kawa(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("HN_Unsp")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("HN_Unsp" & i.ToString)
            xmlAttribut.Value = Beobachtung.HN_Unsp(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("HN_SON")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("HN_SON" & i.ToString)
            xmlAttribut.Value = Beobachtung.HN_SON(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' OSZF, OSZS and OSF, then TOKZF, TOKZS and TOKF, then MAZF, MAZS and MAF form three
        ' groups of three. Each is its own element, and laden has a matching If block for each of
        ' the nine.
        xmlChildNode = xmlBeob.CreateElement("OSZF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("OSZF" & i.ToString)
            xmlAttribut.Value = Beobachtung.OSZF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("OSZS")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("OSZS" & i.ToString)
            xmlAttribut.Value = Beobachtung.OSZS(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("OSF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("OSF" & i.ToString)
            xmlAttribut.Value = Beobachtung.OSF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("TOKZF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("TOKZF" & i.ToString)
            xmlAttribut.Value = Beobachtung.TOKZF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("TOKZS")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("TOKZS" & i.ToString)
            xmlAttribut.Value = Beobachtung.TOKZS(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("TOKF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("TOKF" & i.ToString)
            xmlAttribut.Value = Beobachtung.TOKF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("MAZF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("MAZF" & i.ToString)
            xmlAttribut.Value = Beobachtung.MAZF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("MAZS")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("MAZS" & i.ToString)
            xmlAttribut.Value = Beobachtung.MAZS(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("MAF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("MAF" & i.ToString)
            xmlAttribut.Value = Beobachtung.MAF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' KLORD and AUFM are the last single arrays written before FORM.
        xmlChildNode = xmlBeob.CreateElement("KLORD")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("KLORD" & i.ToString)
            xmlAttribut.Value = Beobachtung.KLORD(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("AUFM")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("AUFM" & i.ToString)
            xmlAttribut.Value = Beobachtung.AUFM(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' FORM (FORM1 to FORM24) and Form (F1 to F24) are separate elements that differ only in
        ' case. XML names are case-sensitive and laden matches them exactly, so both names must
        ' stay as they are.
        xmlChildNode = xmlBeob.CreateElement("FORM")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("FORM" & i.ToString)
            xmlAttribut.Value = Beobachtung.FORM(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' INAUS and AUSIN, then INAUSZF and INAUSZS, close the Fehler element. After these four
        ' blocks xmlNode is free to be reused for Zeit.
        xmlChildNode = xmlBeob.CreateElement("INAUS")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("INAUS" & i.ToString)
            xmlAttribut.Value = Beobachtung.INAUS(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("AUSIN")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("AUSIN" & i.ToString)
            xmlAttribut.Value = Beobachtung.AUSIN(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("INAUSZF")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("INAUSZF" & i.ToString)
            xmlAttribut.Value = Beobachtung.INAUSZF(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("INAUSZS")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("INAUSZS" & i.ToString)
            xmlAttribut.Value = Beobachtung.INAUSZS(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' Fehler is already appended, so xmlNode can be reused for Zeit.
        xmlNode = xmlBeob.CreateElement("Zeit")
        xmlBeobNode.AppendChild(xmlNode)
        xmlChildNode = xmlBeob.CreateElement("ZQ")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("ZQ" & i.ToString)
            xmlAttribut.Value = Beobachtung.ZQ(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("KQ")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("KQ" & i.ToString)
            xmlAttribut.Value = Beobachtung.KQ(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("AQ")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("AQ" & i.ToString)
            xmlAttribut.Value = Beobachtung.AQ(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        ' min and sek are lowercase element names and prefixes. They are separate from the
        ' one-letter elements M and S written after them.
        xmlChildNode = xmlBeob.CreateElement("min")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("min" & i.ToString)
            xmlAttribut.Value = Beobachtung.min(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("sek")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("sek" & i.ToString)
            xmlAttribut.Value = Beobachtung.sek(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        ' M, S and Z are one-letter element names with matching prefixes, giving M1 to M24, S1 to
        ' S24 and Z1 to Z24. laden compares whole element names, so the ZQ child never enters the
        ' Z block.
        xmlChildNode = xmlBeob.CreateElement("M")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("M" & i.ToString)
            xmlAttribut.Value = Beobachtung.M(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("S")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("S" & i.ToString)
            xmlAttribut.Value = Beobachtung.S(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Z")
        xmlNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 24
            xmlAttribut = xmlBeob.CreateAttribute("Z" & i.ToString)
            xmlAttribut.Value = Beobachtung.Z(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        ' MAXS is an attribute of the Zeit element itself, not of one of its children. laden reads
        ' it from Zeit before walking the children.
        xmlAttribut = xmlBeob.CreateAttribute("MAXS")
        ' maxSeite is stored under the shorter name MAXS, and laden maps MAXS back to maxSeite.
        xmlAttribut.Value = Beobachtung.maxSeite
        xmlNode.Attributes.Append(xmlAttribut)

        'soft_KL_1

        xmlOptionenNode = xmlBeob.CreateElement("SOFT")
        ' xmlOptionenNode is reused for SOFT. The Optionen element written earlier stays in the
        ' document because it was already appended to the root.
        xmlBeobNode.AppendChild(xmlOptionenNode)

        ' Each Soft element name is also its prefix, so the index follows the name's own last
        ' digit: Soft_KL_1 with index 3 gives Soft_KL_13. With indexes 1 to 8 every name stays
        ' unique within its element, and laden builds the same strings.
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_1")
        xmlOptionenNode.AppendChild(xmlChildNode)
        ' The Soft arrays are saved for indexes 1 to 8, not 1 to 24 like the Fehler arrays. laden
        ' reads the same 1 to 8.
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_1" & i.ToString)
            ' The Soft arrays come from Auswertung, not Beobachtung. This part of the file
            ' therefore holds the state of a third object, and laden writes it back into
            ' Auswertung.
            xmlAttribut.Value = Auswertung.Soft_KL_1(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_2")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_2" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_KL_2(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_3")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_3" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_KL_3(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_4")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_4" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_KL_4(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_5")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_5" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_KL_5(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_6")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_6" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_KL_6(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_7")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_7" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_KL_7(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_8")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_8" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_KL_8(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_KL_9")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_KL_9" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_KL_9(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        '- Soft_TF_1
        '- Soft_TF_2
        '- Soft_TF_3

        xmlChildNode = xmlBeob.CreateElement("Soft_TF_1")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_TF_1" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_TF_1(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_TF_2")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_TF_2" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_TF_2(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_TF_3")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_TF_3" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_TF_3(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        '- Soft_A_1
        '- Soft_A_2

        xmlChildNode = xmlBeob.CreateElement("Soft_A_1")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_A_1" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_A_1(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_A_2")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_A_2" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_A_2(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        '- Soft_H_1
        '- Soft_H_2
        '- Soft_H_3
        '- Soft_H_4

        xmlChildNode = xmlBeob.CreateElement("Soft_H_1")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_H_1" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_H_1(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_H_2")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_H_2" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_H_2(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_H_3")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_H_3" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_H_3(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop
        xmlChildNode = xmlBeob.CreateElement("Soft_H_4")
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_H_4" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_H_4(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        '- Soft_Prosa ab 2.2.3
        xmlChildNode = xmlBeob.CreateElement("Soft_Prosa")
        ' Soft_Prosa is the last child of SOFT and, like the others, has indexes 1 to 8. Counting
        ' all the Soft blocks gives 19 elements and 152 attributes.
        xmlOptionenNode.AppendChild(xmlChildNode)
        i = 1
        Do Until i > 8
            xmlAttribut = xmlBeob.CreateAttribute("Soft_Prosa" & i.ToString)
            xmlAttribut.Value = Auswertung.Soft_Prosa(i)
            xmlChildNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        'Kampf

        xmlOptionenNode = xmlBeob.CreateElement("Kampf")
        xmlBeobNode.AppendChild(xmlOptionenNode)

        ' The counter starts at 0 here, unlike every other loop in speichern, so K0 to K16 make 17
        ' attributes.
        i = 0
        ' K0 carries Kampf(0), the current bout number. Every per-bout block below is written for
        ' bouts 1 to Kampf(0) only.
        Do Until i > 16
            xmlAttribut = xmlBeob.CreateAttribute("K" & i.ToString)
            xmlAttribut.Value = Beobachtung.Kampf(i)
            xmlOptionenNode.Attributes.Append(xmlAttribut)
            i = i + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("Aktionen_HKR")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        ' This holds for all per-bout blocks: when Kampf(0) is 0, the element is written with no
        ' attributes. laden uses the same bound from the same file, so the names it looks up are
        ' exactly the ones written here.
        Do Until j > Beobachtung.Kampf(0)
            i = 1
            Do Until i > 10
                ' Underscores keep the bout and the slot apart: AKTHKR_12_3 is bout 12, slot 3.
                ' Without them, bout 1, slot 23 and bout 12, slot 3 would both read AKTHKR123.
                xmlAttribut = xmlBeob.CreateAttribute("AKTHKR_" & j.ToString & "_" & i.ToString)
                ' The second index of BEOB picks the block: 1 is saved as AKTHKR, 2 as AKTARL and
                ' 3 as AKTARR. Slots 1 to 10 are saved per bout, named like AKTHKR_2_7 for bout 2,
                ' slot 7.
                xmlAttribut.Value = Beobachtung.BEOB(j, 1, i)
                xmlChildNode.Attributes.Append(xmlAttribut)
                i = i + 1
            Loop
            j = j + 1
        Loop

        ' Aktionen_ARL takes BEOB(j, 2, i) and Aktionen_ARR takes BEOB(j, 3, i). Here ARL is
        ' written before ARR, the reverse of the BEOB_ARR and BEOB_ARL order below. laden matches
        ' by name, so neither order matters.
        xmlChildNode = xmlBeob.CreateElement("Aktionen_ARL")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > Beobachtung.Kampf(0)
            i = 1
            Do Until i > 10
                xmlAttribut = xmlBeob.CreateAttribute("AKTARL_" & j.ToString & "_" & i.ToString)
                xmlAttribut.Value = Beobachtung.BEOB(j, 2, i)
                xmlChildNode.Attributes.Append(xmlAttribut)
                i = i + 1
            Loop
            j = j + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("Aktionen_ARR")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > Beobachtung.Kampf(0)
            i = 1
            Do Until i > 10
                xmlAttribut = xmlBeob.CreateAttribute("AKTARR_" & j.ToString & "_" & i.ToString)
                xmlAttribut.Value = Beobachtung.BEOB(j, 3, i)
                xmlChildNode.Attributes.Append(xmlAttribut)
                i = i + 1
            Loop
            j = j + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("Kaempfe_SWG")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > Beobachtung.Kampf(0)
            ' SWG_ and Kampfzeit_ put an underscore before the bout number, unlike BEOB_HKR
            ' further down, which appends the number directly. laden builds each name exactly as
            ' it is written here.
            xmlAttribut = xmlBeob.CreateAttribute("SWG_" & j.ToString)
            xmlAttribut.Value = Beobachtung.SWG(j)
            xmlChildNode.Attributes.Append(xmlAttribut)
            j = j + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("Kaempfe_Kampfzeit")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > Beobachtung.Kampf(0)
            xmlAttribut = xmlBeob.CreateAttribute("Kampfzeit_" & j.ToString)
            ' The array KAMPFZEIT is stored under the mixed-case prefix Kampfzeit_, and laden
            ' writes the values back into KAMPFZEIT.
            xmlAttribut.Value = Beobachtung.KAMPFZEIT(j)
            xmlChildNode.Attributes.Append(xmlAttribut)
            j = j + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("Farben_Farbe")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        ' The outer index runs 1 to 16, then the bouts, then slots 1 to 10. This gives 160
        ' attributes per bout: with Kampf(0) = 5, this element alone carries 800. Zellenfarbe and
        ' Gesamtbeobachtung have the same shape.
        Do Until j > 16
            i = 1
            Do Until i > Beobachtung.Kampf(0)
                k = 1
                Do Until k > 10
                    ' The name puts j directly after Farbe and separates the other two indexes
                    ' with underscores. For example j = 12, bout 3, slot 7 gives Farbe12_3_7.
                    xmlAttribut = xmlBeob.CreateAttribute("Farbe" & j.ToString & "_" & i.ToString & "_" & k.ToString)
                    xmlAttribut.Value = Beobachtung.Farbe(j, i, k)
                    xmlChildNode.Attributes.Append(xmlAttribut)
                    k = k + 1
                Loop
                i = i + 1
            Loop
            j = j + 1
        Loop

        ' Farben_Zellenfarbe has the same 16 by bout by 10 shape as Farben_Farbe, with names from
        ' Zellenfarbe1_1_1 upward.
        xmlChildNode = xmlBeob.CreateElement("Farben_Zellenfarbe")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > 16
            i = 1
            Do Until i > Beobachtung.Kampf(0)
                k = 1
                Do Until k > 10
                    xmlAttribut = xmlBeob.CreateAttribute("Zellenfarbe" & j.ToString & "_" & i.ToString & "_" & k.ToString)
                    xmlAttribut.Value = Beobachtung.Zellenfarbe(j, i, k)
                    xmlChildNode.Attributes.Append(xmlAttribut)
                    k = k + 1
                Loop
                i = i + 1
            Loop
            j = j + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("Farben_FB")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        ' Here the bout index comes first and the middle index only runs 1 to 3, giving 30
        ' attributes per bout, or 150 for Kampf(0) = 5.
        Do Until j > Beobachtung.Kampf(0)
            i = 1
            Do Until i > 3
                k = 1
                Do Until k > 10
                    ' FB names put the bout first. For example bout 2, middle index 3, slot 10
                    ' gives FB2_3_10.
                    xmlAttribut = xmlBeob.CreateAttribute("FB" & j.ToString & "_" & i.ToString & "_" & k.ToString)
                    xmlAttribut.Value = Beobachtung.FB(j, i, k)
                    xmlChildNode.Attributes.Append(xmlAttribut)
                    k = k + 1
                Loop
                i = i + 1
            Loop
            j = j + 1
        Loop

        ' Farben_ZFB has the same bout by 3 by 10 shape as Farben_FB, with names such as ZFB1_2_5.
        xmlChildNode = xmlBeob.CreateElement("Farben_ZFB")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > Beobachtung.Kampf(0)
            i = 1
            Do Until i > 3
                k = 1
                Do Until k > 10
                    xmlAttribut = xmlBeob.CreateAttribute("ZFB" & j.ToString & "_" & i.ToString & "_" & k.ToString)
                    xmlAttribut.Value = Beobachtung.ZFB(j, i, k)
                    xmlChildNode.Attributes.Append(xmlAttribut)
                    k = k + 1
                Loop
                i = i + 1
            Loop
            j = j + 1
        Loop


        ' The array b is stored under the element name Gesamtbeobachtung. The attribute names use
        ' that name too, so b(4, 2, 9) becomes Gesamtbeobachtung4_2_9, and laden writes it back
        ' into b.
        xmlChildNode = xmlBeob.CreateElement("Gesamtbeobachtung")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > 16
            i = 1
            Do Until i > Beobachtung.Kampf(0)
                k = 1
                Do Until k > 10
                    xmlAttribut = xmlBeob.CreateAttribute("Gesamtbeobachtung" & j.ToString & "_" & i.ToString & "_" & k.ToString)
                    xmlAttribut.Value = Beobachtung.b(j, i, k)
                    xmlChildNode.Attributes.Append(xmlAttribut)
                    k = k + 1
                Loop
                i = i + 1
            Loop
            j = j + 1
        Loop

        ' BEOB_HKR, BEOB_ARR and BEOB_ARL hold one entry per bout, with the number appended
        ' directly, such as BEOB_HKR3 for bout 3. laden reads the entry for Kampf(0) from each to
        ' set HKR, ARR and ARL.
        xmlChildNode = xmlBeob.CreateElement("BEOB_HKR")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > Beobachtung.Kampf(0)
            xmlAttribut = xmlBeob.CreateAttribute("BEOB_HKR" & j.ToString)
            xmlAttribut.Value = Beobachtung.BEOB_HKR(j)
            xmlChildNode.Attributes.Append(xmlAttribut)
            j = j + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("BEOB_ARR")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > Beobachtung.Kampf(0)
            xmlAttribut = xmlBeob.CreateAttribute("BEOB_ARR" & j.ToString)
            xmlAttribut.Value = Beobachtung.BEOB_ARR(j)
            xmlChildNode.Attributes.Append(xmlAttribut)
            j = j + 1
        Loop

        xmlChildNode = xmlBeob.CreateElement("BEOB_ARL")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > Beobachtung.Kampf(0)
            xmlAttribut = xmlBeob.CreateAttribute("BEOB_ARL" & j.ToString)
            xmlAttribut.Value = Beobachtung.BEOB_ARL(j)
            xmlChildNode.Attributes.Append(xmlAttribut)
            j = j + 1
        Loop

        ' This is a child named Kampf inside the Kampf element. It repeats Kampf(1) to Kampf(16),
        ' already stored as K1 to K16, and extends the range to 24. laden reads both, and the
        ' child wins for 1 to 16.
        xmlChildNode = xmlBeob.CreateElement("Kampf")
        xmlOptionenNode.AppendChild(xmlChildNode)
        j = 1
        Do Until j > 24
            xmlAttribut = xmlBeob.CreateAttribute("Kampf" & j.ToString)
            xmlAttribut.Value = Beobachtung.Kampf(j)
            xmlChildNode.Attributes.Append(xmlAttribut)
            j = j + 1
        Loop

        ' GetRandomFileName only builds a name and creates no file. Having no directory part, the
        ' XML is saved relative to the current directory, and that same relative name is read
        ' back, compressed and deleted below.
        zufall = System.IO.Path.GetRandomFileName()
        ' Stream_In is set to Nothing explicitly so the Finally block can tell whether the
        ' temporary file was ever opened.
        Dim Stream_In As System.IO.FileStream = Nothing
        Try
            ' Save writes the whole document at once and replaces any file of that name. All of
            ' the XML text is on disk before compression starts.
            xmlBeob.Save(zufall)
            ' datei is just another name for the same temporary file, and Stream_In opens it for
            ' reading.
            datei = zufall
            ' FileMode.Open requires the file to exist, which the Save call just before has
            ' ensured.
            Stream_In = New System.IO.FileStream(datei, System.IO.FileMode.Open)
            ' VB array bounds give the upper index, so Length - 1 sizes the array to exactly Length
            ' bytes: a 1200-byte file gives buf(0 To 1199). An empty file gives a zero-length array.
            Dim buf(Stream_In.Length - 1) As Byte
            ' The temporary file is copied into buf, so the whole XML is held in memory once
            ' before it is compressed into the target file.
            Stream_In.Read(buf, 0, buf.Length)

            ' filename2 is the caller's path unchanged. No extension is added here, so the file's
            ' ending is whatever the caller passed.
            filename2 = filename
            ' FileMode.Create truncates an existing file of the same name. The dialog's overwrite
            ' prompt is the only guard before that.
            stream = New FileStream(filename2, FileMode.Create)
            ' GZipStream in Compress mode writes the gzip format into stream. Button2_Click reads
            ' the same format back with CompressionMode.Decompress.
            zip = New System.IO.Compression.GZipStream(stream, System.IO.Compression.CompressionMode.Compress)
            ' The whole buffer goes to the GZipStream in one call, so the .krs holds exactly the
            ' bytes of the temporary XML file, compressed.
            zip.Write(buf, 0, buf.Length)
            zip.Flush()
        Finally
            ' Also after a failed write, the temporary XML is released and deleted and the .krs closed.
            If Stream_In IsNot Nothing Then Stream_In.Close()
            ' File.Delete does not throw when the file does not exist, so this line is harmless if
            ' Save failed before creating it.
            File.Delete(zufall)
            ' Closing the GZipStream writes the gzip trailer and closes the FileStream under it. It
            ' has to come before stream.Close, or the .krs file is left without the trailer.
            If zip IsNot Nothing Then zip.Close()
            ' Close may be called on a FileStream that the GZipStream has already closed. This
            ' call matters when the FileStream was opened but the GZipStream was never created.
            If stream IsNot Nothing Then stream.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills VEinstellungen, Beobachtung and Auswertung from the unpacked .xkr copy, then reopens
    ''' their windows at the current bout. It expects Button2_Click to have written that copy first.
    ''' </summary>
    Public Sub laden(ByVal filename As String) ' für die funktion Öffnen

        Dim xmlBeob As XmlDocument
        ' xmlNode first holds the root and is later reused as the loop variable for the root's
        ' grandchildren. xmlChildNode walks the root's own children.
        Dim xmlNode As XmlNode
        Dim xmlChildNode As XmlNode
        ' Dateiname2 is the .xkr path that is read here and deleted at the end of laden.
        Dim Dateiname2 As String

        xmlBeob = New XmlDocument
        ' With no resolver, no external DTDs or entities are fetched while the file is parsed.
        xmlBeob.XmlResolver = Nothing

        ' Both windows are closed before any field is assigned. They are shown again only after
        ' every value from the file has been filled in.
        VEinstellungen.schliessen = True
        VEinstellungen.Close()
        Beobachtung.schliessen = True
        Beobachtung.Close()

        ' laden does not read filename itself. It reads the copy that Button2_Click unpacked into
        ' savepfad under the same base name: "D:\x\Turnier.krs" becomes savepfad & "Turnier.xkr".
        ' That copy is deleted once loading has finished.
        Dateiname2 = Form1.savepfad & System.IO.Path.GetFileNameWithoutExtension(filename) & ".xkr"

        ' Load reads and parses the whole file. If the file is missing or not well-formed XML,
        ' Load throws here, after both windows were closed and before any field has changed.
        xmlBeob.Load(Dateiname2)

        ' DocumentElement is the root element. Its name is not checked, so any root that carries
        ' the three required attributes is accepted.
        xmlNode = xmlBeob.DocumentElement
        ' datum was written with DATUM.ToString under the current culture and is converted back
        ' the same way here. A file therefore has to be read under a date format that can parse
        ' what was written.
        VEinstellungen.DATUM = xmlNode.Attributes.GetNamedItem("datum").Value
        ' These root attributes are read before the child loop. A file missing any of them stops
        ' before Veran, Matte or any array is filled.
        VEinstellungen.Veranstaltung = xmlNode.Attributes.GetNamedItem("Veranstaltung").Value
        VEinstellungen.Beobachter = xmlNode.Attributes.GetNamedItem("Beobachter").Value


        ' Children are matched by name, so their order in the file does not matter and unknown
        ' elements are ignored. If an element is absent, its arrays keep whatever values they held
        ' before the load.
        For Each xmlChildNode In xmlNode.ChildNodes
            ' Fields in this branch are assigned one after another. If an attribute further down
            ' is missing, the fields already assigned keep their new values while the rest keep
            ' their old ones.
            If xmlChildNode.Name = "Veran" Then
                VEinstellungen.Veran = xmlChildNode.Attributes.GetNamedItem("veran").Value
                VEinstellungen.Veran_M = xmlChildNode.Attributes.GetNamedItem("veran_m").Value
                VEinstellungen.Veran_A = xmlChildNode.Attributes.GetNamedItem("veran_a").Value
                VEinstellungen.Veran_N = xmlChildNode.Attributes.GetNamedItem("veran_n").Value
                VEinstellungen.Veran_O = xmlChildNode.Attributes.GetNamedItem("veran_o").Value
            ElseIf xmlChildNode.Name = "Optionen" Then
                VEinstellungen.Video = xmlChildNode.Attributes.GetNamedItem("video").Value
                VEinstellungen.koka = xmlChildNode.Attributes.GetNamedItem("koka").Value
            ElseIf xmlChildNode.Name = "Matte" Then
                ' nummer fills Matte and E fills EE, matching the attribute names speichern uses
                ' for those two fields.
                VEinstellungen.Matte = xmlChildNode.Attributes.GetNamedItem("nummer").Value
                VEinstellungen.maxKR = xmlChildNode.Attributes.GetNamedItem("maxKR").Value
                VEinstellungen.A = xmlChildNode.Attributes.GetNamedItem("A").Value
                VEinstellungen.B = xmlChildNode.Attributes.GetNamedItem("B").Value
                VEinstellungen.C = xmlChildNode.Attributes.GetNamedItem("C").Value
                VEinstellungen.D = xmlChildNode.Attributes.GetNamedItem("D").Value
                VEinstellungen.EE = xmlChildNode.Attributes.GetNamedItem("E").Value
                VEinstellungen.F = xmlChildNode.Attributes.GetNamedItem("F").Value
                VEinstellungen.G = xmlChildNode.Attributes.GetNamedItem("G").Value
                VEinstellungen.H = xmlChildNode.Attributes.GetNamedItem("H").Value

            ElseIf xmlChildNode.Name = "Fehler" Then
                ' The inner loop reuses xmlNode, which held the root element. This works because
                ' the outer For Each read xmlNode.ChildNodes once when it started, and the root's
                ' own attributes were already read above.
                For Each xmlNode In xmlChildNode.ChildNodes
                    ' Each child is tested against every name with separate Ifs rather than
                    ' ElseIf, so a matched child still passes through all the other tests. All
                    ' names differ, so at most one block runs for each child.
                    If xmlNode.Name = "Fehleranzahl" Then
                        i = 1
                        Do Until i > 24
                            ' This holds for every block: if an element is present but lacks one
                            ' of its numbered attributes, GetNamedItem returns Nothing and .Value
                            ' throws, which stops the whole load. So a present element needs all
                            ' its attributes.
                            Beobachtung.FE(i) = xmlNode.Attributes.GetNamedItem("FE" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    ' The remaining blocks under Fehler repeat the Fehleranzahl pattern, each with
                    ' its own element name, prefix and array, matching speichern.
                    If xmlNode.Name = "leichte_Fehler" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.LF(i) = xmlNode.Attributes.GetNamedItem("LF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "mittlere_Fehler" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.MF(i) = xmlNode.Attributes.GetNamedItem("MF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "schwere_Fehler" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SF(i) = xmlNode.Attributes.GetNamedItem("SF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "leichte_Kämpfe" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.LK(i) = xmlNode.Attributes.GetNamedItem("LK" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "normale_Kämpfe" Then
                        i = 1
                        Do Until i > 24
                            ' normale_Kämpfe fills MK from MK1 to MK24, as speichern wrote it. The
                            ' array NK is filled by its own block further down.
                            Beobachtung.MK(i) = xmlNode.Attributes.GetNamedItem("MK" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "schwere_Kämpfe" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SK(i) = xmlNode.Attributes.GetNamedItem("SK" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Wertungen" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.W(i) = xmlNode.Attributes.GetNamedItem("W" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Strafen" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.ST(i) = xmlNode.Attributes.GetNamedItem("ST" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    ' Form fills the array F from F1 to F24. The FORM block further down fills the
                    ' separate array FORM.
                    If xmlNode.Name = "Form" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.F(i) = xmlNode.Attributes.GetNamedItem("F" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Rest" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.R(i) = xmlNode.Attributes.GetNamedItem("R" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Fehlerpunkte" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.FP(i) = xmlNode.Attributes.GetNamedItem("FP" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Aktionen" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.AKT(i) = xmlNode.Attributes.GetNamedItem("AKT" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NK" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NK(i) = xmlNode.Attributes.GetNamedItem("NK" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "KN" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.KN(i) = xmlNode.Attributes.GetNamedItem("KN" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "KY" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.KY(i) = xmlNode.Attributes.GetNamedItem("KY" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "YK" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.YK(i) = xmlNode.Attributes.GetNamedItem("YK" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "YW" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.YW(i) = xmlNode.Attributes.GetNamedItem("YW" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "WY" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.WY(i) = xmlNode.Attributes.GetNamedItem("WY" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "WI" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.WI(i) = xmlNode.Attributes.GetNamedItem("WI" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "IW" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.IW(i) = xmlNode.Attributes.GetNamedItem("IW" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NY" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NY(i) = xmlNode.Attributes.GetNamedItem("NY" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "YN" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.YN(i) = xmlNode.Attributes.GetNamedItem("YN" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "KW" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.KW(i) = xmlNode.Attributes.GetNamedItem("KW" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "WK" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.WK(i) = xmlNode.Attributes.GetNamedItem("WK" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "YI" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.YI(i) = xmlNode.Attributes.GetNamedItem("YI" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "IY" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.IY(i) = xmlNode.Attributes.GetNamedItem("IY" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NW" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NW(i) = xmlNode.Attributes.GetNamedItem("NW" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "WN" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.WN(i) = xmlNode.Attributes.GetNamedItem("WN" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "KI" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.KI(i) = xmlNode.Attributes.GetNamedItem("KI" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "IK" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.IK(i) = xmlNode.Attributes.GetNamedItem("IK" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NI" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NI(i) = xmlNode.Attributes.GetNamedItem("NI" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    ' INi must match the case speichern used, both for the element and for the
                    ' attribute names.
                    If xmlNode.Name = "INi" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.INi(i) = xmlNode.Attributes.GetNamedItem("INi" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NV" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NV(i) = xmlNode.Attributes.GetNamedItem("NV" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "VN" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.VN(i) = xmlNode.Attributes.GetNamedItem("VN" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NS" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NS(i) = xmlNode.Attributes.GetNamedItem("NS" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SN" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SN(i) = xmlNode.Attributes.GetNamedItem("SN" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NH" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NH(i) = xmlNode.Attributes.GetNamedItem("NH" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "HN" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.HN(i) = xmlNode.Attributes.GetNamedItem("HN" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "KAESHI" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.KAESHI(i) = xmlNode.Attributes.GetNamedItem("KAESHI" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    ' NS_Def to NS_SON and SN_Def to SN_SON are read as two groups of six, each
                    ' index from 1 to 24.
                    If xmlNode.Name = "NS_Def" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NS_Def(i) = xmlNode.Attributes.GetNamedItem("NS_Def" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NS_FA" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NS_FA(i) = xmlNode.Attributes.GetNamedItem("NS_FA" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NS_Griff" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NS_Griff(i) = xmlNode.Attributes.GetNamedItem("NS_Griff" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NS_MR" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NS_MR(i) = xmlNode.Attributes.GetNamedItem("NS_MR" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NS_Rol" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NS_Rol(i) = xmlNode.Attributes.GetNamedItem("NS_Rol" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NS_SON" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NS_SON(i) = xmlNode.Attributes.GetNamedItem("NS_SON" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "SN_Def" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SN_Def(i) = xmlNode.Attributes.GetNamedItem("SN_Def" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SN_FA" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SN_FA(i) = xmlNode.Attributes.GetNamedItem("SN_FA" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SN_Griff" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SN_Griff(i) = xmlNode.Attributes.GetNamedItem("SN_Griff" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SN_MR" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SN_MR(i) = xmlNode.Attributes.GetNamedItem("SN_MR" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SN_Rol" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SN_Rol(i) = xmlNode.Attributes.GetNamedItem("SN_Rol" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SN_SON" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SN_SON(i) = xmlNode.Attributes.GetNamedItem("SN_SON" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "SwSr" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SwSr(i) = xmlNode.Attributes.GetNamedItem("SwSr" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SONLF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SONLF(i) = xmlNode.Attributes.GetNamedItem("SONLF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SONMF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SONMF(i) = xmlNode.Attributes.GetNamedItem("SONMF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "SONSF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.SONSF(i) = xmlNode.Attributes.GetNamedItem("SONSF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "HANDZ" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.HANDZ(i) = xmlNode.Attributes.GetNamedItem("HANDZ" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    ' The NH_ and HN_ groups of four are read in the same way as the NS_ and SN_
                    ' groups above.
                    If xmlNode.Name = "NH_Div" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NH_Div(i) = xmlNode.Attributes.GetNamedItem("NH_Div" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NH_Kawa" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NH_Kawa(i) = xmlNode.Attributes.GetNamedItem("NH_Kawa" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NH_Unsp" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NH_Unsp(i) = xmlNode.Attributes.GetNamedItem("NH_Unsp" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "NH_SON" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.NH_SON(i) = xmlNode.Attributes.GetNamedItem("NH_SON" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "HN_Div" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.HN_Div(i) = xmlNode.Attributes.GetNamedItem("HN_Div" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "HN_Kawa" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.HN_Kawa(i) = xmlNode.Attributes.GetNamedItem("HN_Kawa" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "HN_Unsp" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.HN_Unsp(i) = xmlNode.Attributes.GetNamedItem("HN_Unsp" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "HN_SON" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.HN_SON(i) = xmlNode.Attributes.GetNamedItem("HN_SON" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If


                    ' Each of the nine blocks from OSZF to MAF needs its own If. An element name
                    ' that matches none of them is skipped without an error.
                    If xmlNode.Name = "OSZF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.OSZF(i) = xmlNode.Attributes.GetNamedItem("OSZF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "OSZS" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.OSZS(i) = xmlNode.Attributes.GetNamedItem("OSZS" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "OSF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.OSF(i) = xmlNode.Attributes.GetNamedItem("OSF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "TOKZF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.TOKZF(i) = xmlNode.Attributes.GetNamedItem("TOKZF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "TOKZS" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.TOKZS(i) = xmlNode.Attributes.GetNamedItem("TOKZS" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "TOKF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.TOKF(i) = xmlNode.Attributes.GetNamedItem("TOKF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "MAZF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.MAZF(i) = xmlNode.Attributes.GetNamedItem("MAZF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "MAZS" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.MAZS(i) = xmlNode.Attributes.GetNamedItem("MAZS" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "MAF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.MAF(i) = xmlNode.Attributes.GetNamedItem("MAF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "KLORD" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.KLORD(i) = xmlNode.Attributes.GetNamedItem("KLORD" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "AUFM" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.AUFM(i) = xmlNode.Attributes.GetNamedItem("AUFM" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "FORM" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.FORM(i) = xmlNode.Attributes.GetNamedItem("FORM" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    ' INAUS, AUSIN, INAUSZF and INAUSZS are the last names checked for each Fehler
                    ' child.
                    If xmlNode.Name = "INAUS" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.INAUS(i) = xmlNode.Attributes.GetNamedItem("INAUS" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "AUSIN" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.AUSIN(i) = xmlNode.Attributes.GetNamedItem("AUSIN" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "INAUSZF" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.INAUSZF(i) = xmlNode.Attributes.GetNamedItem("INAUSZF" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "INAUSZS" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.INAUSZS(i) = xmlNode.Attributes.GetNamedItem("INAUSZS" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                Next

            ElseIf xmlChildNode.Name = "Zeit" Then
                ' Zeit must carry MAXS: a Zeit element without it throws here before any of its
                ' children are read.
                Beobachtung.maxSeite = xmlChildNode.Attributes.GetNamedItem("MAXS").Value
                ' After MAXS, each child of Zeit is matched by name, as the Fehler children are.
                For Each xmlNode In xmlChildNode.ChildNodes
                    If xmlNode.Name = "ZQ" Then
                        i = 1
                        Do Until i > 24
                            ' Only ZQ, KQ and AQ go through getNamedAttributeAsDouble, so
                            ' unparseable values become 0.0. Every other array receives the
                            ' attribute text directly.
                            Beobachtung.ZQ(i) = getNamedAttributeAsDouble(xmlNode, "ZQ" & i.ToString)
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "KQ" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.KQ(i) = getNamedAttributeAsDouble(xmlNode, "KQ" & i.ToString)
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "AQ" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.AQ(i) = getNamedAttributeAsDouble(xmlNode, "AQ" & i.ToString)
                            i = i + 1
                        Loop
                    End If
                    ' min and sek receive the attribute text directly, with no parse step. An
                    ' empty or non-numeric value is handed on to the array exactly as it was
                    ' stored.
                    If xmlNode.Name = "min" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.min(i) = xmlNode.Attributes.GetNamedItem("min" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "sek" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.sek(i) = xmlNode.Attributes.GetNamedItem("sek" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    ' M, S and Z are compared as whole names, so the ZQ child never enters the Z
                    ' block.
                    If xmlNode.Name = "M" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.M(i) = xmlNode.Attributes.GetNamedItem("M" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "S" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.S(i) = xmlNode.Attributes.GetNamedItem("S" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Z" Then
                        i = 1
                        Do Until i > 24
                            Beobachtung.Z(i) = xmlNode.Attributes.GetNamedItem("Z" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                Next
            ElseIf xmlChildNode.Name = "SOFT" Then
                ' Each SOFT child fills one Auswertung array for indexes 1 to 8. The Soft_...
                ' names are compared exactly, so Soft_KL_1 and Soft_KL_9 each reach only their own
                ' block.
                For Each xmlNode In xmlChildNode.ChildNodes

                    If xmlNode.Name = "Soft_KL_1" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_1(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_1" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_KL_2" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_2(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_2" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "Soft_KL_3" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_3(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_3" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_KL_4" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_4(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_4" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_KL_5" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_5(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_5" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_KL_6" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_6(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_6" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_KL_7" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_7(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_7" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_KL_8" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_8(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_8" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_KL_9" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_KL_9(i) = xmlNode.Attributes.GetNamedItem("Soft_KL_9" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "Soft_TF_1" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_TF_1(i) = xmlNode.Attributes.GetNamedItem("Soft_TF_1" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_TF_2" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_TF_2(i) = xmlNode.Attributes.GetNamedItem("Soft_TF_2" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "Soft_TF_3" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_TF_3(i) = xmlNode.Attributes.GetNamedItem("Soft_TF_3" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "Soft_A_1" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_A_1(i) = xmlNode.Attributes.GetNamedItem("Soft_A_1" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_A_2" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_A_2(i) = xmlNode.Attributes.GetNamedItem("Soft_A_2" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "Soft_H_1" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_H_1(i) = xmlNode.Attributes.GetNamedItem("Soft_H_1" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_H_2" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_H_2(i) = xmlNode.Attributes.GetNamedItem("Soft_H_2" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_H_3" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_H_3(i) = xmlNode.Attributes.GetNamedItem("Soft_H_3" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If
                    If xmlNode.Name = "Soft_H_4" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_H_4(i) = xmlNode.Attributes.GetNamedItem("Soft_H_4" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                    If xmlNode.Name = "Soft_Prosa" Then
                        i = 1
                        Do Until i > 8
                            Auswertung.Soft_Prosa(i) = xmlNode.Attributes.GetNamedItem("Soft_Prosa" & i.ToString).Value
                            i = i + 1
                        Loop
                    End If

                Next
            ElseIf xmlChildNode.Name = "Kampf" Then
                ' K0 to K16 are read before the child elements. That order matters, because every
                ' per-bout loop below uses Kampf(0) as its upper bound and needs the value from
                ' this file.
                i = 0
                Do Until i > 16
                    ' The K attributes are assigned into Kampf as text. The comparisons with
                    ' Kampf(0) in the loops below then use the loaded value.
                    Beobachtung.Kampf(i) = xmlChildNode.Attributes.GetNamedItem("K" & i.ToString).Value
                    i = i + 1
                Loop
                ' Children are handled in file order. Every block depends only on Kampf(0), and no
                ' child changes Kampf(0), so the order makes no difference.
                For Each xmlNode In xmlChildNode.ChildNodes
                    If xmlNode.Name = "Aktionen_HKR" Then
                        j = 1
                        ' With Kampf(0) = 3 this reads AKTHKR_1_1 to AKTHKR_3_10, which is 30
                        ' attributes, exactly the ones speichern wrote for that value.
                        Do Until j > Beobachtung.Kampf(0)
                            i = 1
                            Do Until i > 10
                                Beobachtung.BEOB(j, 1, i) = xmlNode.Attributes.GetNamedItem("AKTHKR_" & j.ToString & "_" & i.ToString).Value
                                i = i + 1
                            Loop
                            j = j + 1
                        Loop
                    End If
                    If xmlNode.Name = "Aktionen_ARL" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            i = 1
                            Do Until i > 10
                                Beobachtung.BEOB(j, 2, i) = xmlNode.Attributes.GetNamedItem("AKTARL_" & j.ToString & "_" & i.ToString).Value
                                i = i + 1
                            Loop
                            j = j + 1
                        Loop
                    End If

                    If xmlNode.Name = "Aktionen_ARR" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            i = 1
                            Do Until i > 10
                                Beobachtung.BEOB(j, 3, i) = xmlNode.Attributes.GetNamedItem("AKTARR_" & j.ToString & "_" & i.ToString).Value
                                i = i + 1
                            Loop
                            j = j + 1
                        Loop
                    End If
                    If xmlNode.Name = "Kaempfe_SWG" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            Beobachtung.SWG(j) = xmlNode.Attributes.GetNamedItem("SWG_" & j.ToString).Value
                            j = j + 1
                        Loop
                    End If
                    If xmlNode.Name = "Kaempfe_Kampfzeit" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            Beobachtung.KAMPFZEIT(j) = xmlNode.Attributes.GetNamedItem("Kampfzeit_" & j.ToString).Value
                            j = j + 1
                        Loop
                    End If
                    ' Farben_Farbe is read in the same order as it was written: j, then bout, then
                    ' slot. With Kampf(0) = 2 that is 16 × 2 × 10 = 320 lookups.
                    If xmlNode.Name = "Farben_Farbe" Then
                        j = 1
                        Do Until j > 16
                            i = 1
                            Do Until i > Beobachtung.Kampf(0)
                                k = 1
                                Do Until k > 10
                                    Beobachtung.Farbe(j, i, k) = xmlNode.Attributes.GetNamedItem("Farbe" & j.ToString & "_" & i.ToString & "_" & k.ToString).Value
                                    k = k + 1
                                Loop
                                i = i + 1
                            Loop
                            j = j + 1
                        Loop
                    End If
                    If xmlNode.Name = "Farben_Zellenfarbe" Then
                        j = 1
                        Do Until j > 16
                            i = 1
                            Do Until i > Beobachtung.Kampf(0)
                                k = 1
                                Do Until k > 10
                                    Beobachtung.Zellenfarbe(j, i, k) = xmlNode.Attributes.GetNamedItem("Zellenfarbe" & j.ToString & "_" & i.ToString & "_" & k.ToString).Value
                                    k = k + 1
                                Loop
                                i = i + 1
                            Loop
                            j = j + 1
                        Loop
                    End If
                    ' FB and ZFB use the bout as the first index, as in speichern.
                    If xmlNode.Name = "Farben_FB" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            i = 1
                            Do Until i > 3
                                k = 1
                                Do Until k > 10
                                    Beobachtung.FB(j, i, k) = xmlNode.Attributes.GetNamedItem("FB" & j.ToString & "_" & i.ToString & "_" & k.ToString).Value
                                    k = k + 1
                                Loop
                                i = i + 1
                            Loop
                            j = j + 1
                        Loop
                    End If
                    If xmlNode.Name = "Farben_ZFB" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            i = 1
                            Do Until i > 3
                                k = 1
                                Do Until k > 10
                                    Beobachtung.ZFB(j, i, k) = xmlNode.Attributes.GetNamedItem("ZFB" & j.ToString & "_" & i.ToString & "_" & k.ToString).Value
                                    k = k + 1
                                Loop
                                i = i + 1
                            Loop
                            j = j + 1
                        Loop

                    End If
                    ' Gesamtbeobachtung fills the array b, matching the way speichern stored it.
                    If xmlNode.Name = "Gesamtbeobachtung" Then
                        j = 1
                        Do Until j > 16
                            i = 1
                            Do Until i > Beobachtung.Kampf(0)
                                k = 1
                                Do Until k > 10
                                    Beobachtung.b(j, i, k) = xmlNode.Attributes.GetNamedItem("Gesamtbeobachtung" & j.ToString & "_" & i.ToString & "_" & k.ToString).Value
                                    k = k + 1
                                Loop
                                i = i + 1
                            Loop
                            j = j + 1
                        Loop
                    End If
                    ' BEOB_HKR, BEOB_ARR and BEOB_ARL supply the letters that the Select Case
                    ' blocks after the loop turn into HKR, ARR and ARL.
                    If xmlNode.Name = "BEOB_HKR" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            Beobachtung.BEOB_HKR(j) = xmlNode.Attributes.GetNamedItem("BEOB_HKR" & j.ToString).Value
                            j = j + 1
                        Loop
                    End If
                    If xmlNode.Name = "BEOB_ARR" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            Beobachtung.BEOB_ARR(j) = xmlNode.Attributes.GetNamedItem("BEOB_ARR" & j.ToString).Value
                            j = j + 1
                        Loop
                    End If
                    If xmlNode.Name = "BEOB_ARL" Then
                        j = 1
                        Do Until j > Beobachtung.Kampf(0)
                            Beobachtung.BEOB_ARL(j) = xmlNode.Attributes.GetNamedItem("BEOB_ARL" & j.ToString).Value
                            j = j + 1
                        Loop
                    End If
                    ' This child element overwrites Kampf(1) to Kampf(16) just read from the K
                    ' attributes and adds 17 to 24. Kampf(0) is never taken from here, so it
                    ' always comes from K0.
                    If xmlNode.Name = "Kampf" Then
                        j = 1
                        Do Until j > 24
                            Beobachtung.Kampf(j) = xmlNode.Attributes.GetNamedItem("Kampf" & j.ToString).Value
                            j = j + 1
                        Loop
                    End If
                Next
            End If
        Next
        ' The loaded settings are shown but locked. Only B_ÄND_Ein stays enabled to unlock them.
        VEinstellungen.GB_V.Visible = True
        VEinstellungen.GB_KR.Visible = True
        VEinstellungen.GB_B.Visible = True
        VEinstellungen.B_ÄND_Ein.Visible = True
        VEinstellungen.B_OK_Ein.Visible = True

        VEinstellungen.GB_B.Enabled = False
        VEinstellungen.B_OK_Ein.Enabled = False
        VEinstellungen.GB_V.Enabled = False
        VEinstellungen.GB_KR.Enabled = False
        VEinstellungen.B_ÄND_Ein.Enabled = True


        ' VEinstellungen is shown before Beobachtung, and the referee mapping and setkr below run
        ' while both are already visible.
        VEinstellungen.Show()
        Beobachtung.Show()


        ' BEOB_HKR is indexed by Kampf(0), so the head referee is taken from the current bout.
        ' Letters A to H become HKR 1 to 8, and for ARR and ARL below they become 9 to 16: "C"
        ' gives HKR 3 and ARR 11. Any other text matches no Case and leaves the previous value.
        Select Case Beobachtung.BEOB_HKR(Beobachtung.Kampf(0))
            Case "A"
                Beobachtung.HKR = 1

            Case "B"
                Beobachtung.HKR = 2

            Case "C"
                Beobachtung.HKR = 3

            Case "D"
                Beobachtung.HKR = 4

            Case "E"
                Beobachtung.HKR = 5

            Case "F"
                Beobachtung.HKR = 6

            Case "G"
                Beobachtung.HKR = 7

            Case "H"
                Beobachtung.HKR = 8

        End Select

        ' ARR and ARL use the same letter mapping. The values they receive here, 9 to 16, never
        ' overlap the 1 to 8 that HKR receives.
        Select Case Beobachtung.BEOB_ARR(Beobachtung.Kampf(0))
            Case "A"
                Beobachtung.ARR = 9
            Case "B"
                Beobachtung.ARR = 10
            Case "C"
                Beobachtung.ARR = 11
            Case "D"
                Beobachtung.ARR = 12
            Case "E"
                Beobachtung.ARR = 13
            Case "F"
                Beobachtung.ARR = 14
            Case "G"
                Beobachtung.ARR = 15
            Case "H"
                Beobachtung.ARR = 16
        End Select

        Select Case Beobachtung.BEOB_ARL(Beobachtung.Kampf(0))
            Case "A"
                Beobachtung.ARL = 9
            Case "B"
                Beobachtung.ARL = 10
            Case "C"
                Beobachtung.ARL = 11
            Case "D"
                Beobachtung.ARL = 12
            Case "E"
                Beobachtung.ARL = 13
            Case "F"
                Beobachtung.ARL = 14
            Case "G"
                Beobachtung.ARL = 15
            Case "H"
                Beobachtung.ARL = 16
        End Select

        ' setkr runs only after HKR, ARR and ARL have been set from the current bout.
        Beobachtung.setkr()
        Beobachtung.B_nächstK.Visible = True
        ' B_Start_KR is hidden and B_nächstK shown, so the window continues from the loaded bout
        ' rather than starting a new one.
        Beobachtung.B_Start_KR.Visible = False
        ' Input groups and buttons are enabled so the loaded observation can be continued at once,
        ' without going through the start button.
        Beobachtung.GB_Wertung.Enabled = True
        Beobachtung.GB_Strafen.Enabled = True
        Beobachtung.B_N.Enabled = True
        Beobachtung.B_Mat.Enabled = True
        Beobachtung.B_Handz.Enabled = True
        Beobachtung.GB_Sonst.Enabled = True
        Beobachtung.GB_Newaza.Enabled = True
        Beobachtung.GB_Vor.Enabled = True
        Beobachtung.B_OK_Beob.Enabled = True
        Beobachtung.B_FALSCH_Beob.Enabled = True

        ' Kampf(0) is shown as the current bout, for example "3. Kampf".
        Beobachtung.TB_Kampf.Text = Beobachtung.Kampf(0) & ". Kampf"
        ' laden never reads Aktion from the file. The text shows whatever value Beobachtung.Aktion
        ' holds at this point.
        Beobachtung.TB_Aktion.Text = Beobachtung.Aktion & ". Aktion"

        ' This window closes before the temporary file is deleted. If the delete throws, the
        ' loaded windows stay open and filled.
        Me.Close()
        ' The temporary .xkr copy is removed only after the windows are filled and shown.
        File.Delete(Dateiname2)

    End Sub

    ''' <summary>
    ''' Unpacks the chosen .krs into a plain .xkr copy in savepfad, loads it, and enables the menu
    ''' entries and the save button that need a loaded observation.
    ''' </summary>
    Friend Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        ' Cancelling the open dialog leaves everything as it was, including the menu entries and
        ' Button1.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Dateiname is the full path of the chosen .krs. Only its base name is reused for the
            ' .xkr copy.
            Dim Dateiname As String = OpenFileDialog1.FileName
            ' Zu dekomprimierende Datei öffnen, dies geht unter vorhandenen Verzeichnissen.
            Dim instream As New FileStream(Dateiname, FileMode.Open)
            ' erstellt einen GZIP-Stream zur Dekomprimierung
            ' erstellt einen StreamReader um die im GZIP-Stream enthaltene Datei einzulesen
            Dim zipstream As New System.IO.Compression.GZipStream(instream, System.IO.Compression.CompressionMode.Decompress)
            ' StreamReader without an encoding argument reads the decompressed bytes as UTF-8
            ' unless a byte order mark says otherwise.
            Dim sr As New StreamReader(zipstream)
            ' Only the read and the write are inside the Try. Opening the FileStream and creating
            ' the GZipStream happen before it, so errors there are not handled by this Catch.
            Try
                ' The whole decompressed XML is read into memory and written to savepfad with the .xkr
                ' extension, replacing any file of that name. laden then derives the same path from
                ' Dateiname.
                My.Computer.FileSystem.WriteAllText(Form1.savepfad & System.IO.Path.GetFileNameWithoutExtension(Dateiname) & ".xkr", sr.ReadToEnd, False)
            ' Data that is not gzip throws InvalidDataException on .NET and IOException under Mono.
            Catch ex As Exception When TypeOf ex Is InvalidDataException OrElse TypeOf ex Is IOException
                ' ReadToEnd runs before WriteAllText. So when decompression fails, no .xkr is
                ' written and laden is not called.
                MessageBox.Show(ex.Message, optionen.sprache("laden"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exit Sub inside the Catch still runs the Finally block first, so the streams are
                ' closed on this path too.
                Exit Sub
            Finally
                sr.Close()
                ' Closing the StreamReader also closes the GZipStream and the FileStream under it.
                ' This releases the .krs file before laden runs.
                instream.Close()
            End Try
            ' laden is called only after the streams are closed. If it throws, the menu entries
            ' and Button1 below stay as they were, and the .xkr copy remains in savepfad because
            ' deleting it is the last step of laden.
            laden(Dateiname)

            ' The four menu entries and Button1 are enabled together, and only after laden has
            ' returned without an exception.
            Form1.TSMenu4.Enabled = True
            Form1.TSMenu5.Enabled = True
            Form1.TSMenu6.Enabled = True
            Form1.TSMenu9.Enabled = True

            Button1.Enabled = True

        End If


    End Sub

    ''' <summary>
    ''' Replaces the designer texts and filters with those from optionen.sprache each time the
    ''' window loads.
    ''' </summary>
    Private Sub speicher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title joins the translated words for load and save with a slash.
        Me.Text = optionen.sprache("laden") & "/" & optionen.sprache("speichern")
        Button1.Text = optionen.sprache("speichern")
        Button2.Text = optionen.sprache("laden")
        ' The designer filter is replaced by a translated one. Setting Filter throws an
        ' ArgumentException if the text is not in the "description|pattern" form.
        OpenFileDialog1.Filter = optionen.sprache("krs-filter")
        ' Both dialogs get the same filter text, so opening and saving offer the same file types.
        SaveFileDialog1.Filter = optionen.sprache("krs-filter")
        ' Button1 starts disabled in the designer. It is enabled only when TSMenu4 is, and
        ' Button2_Click turns TSMenu4 on after a successful load.
        If Form1.TSMenu4.Enabled = True Then
            ' This check can only enable the button. If TSMenu4 is off, Button1 keeps its designer
            ' state.
            Button1.Enabled = True
        End If
    End Sub
End Class
