''' <summary>
''' A settings form that collects an event's data (date, kind, age class, level, place), the mat,
''' the number of referees, their names, an observer and some flags, and keeps them in public fields
''' for other forms to read. Load fills the levels from an XML file and, once a date has been
''' stored, puts earlier values back into the controls. Choosing a level filters the event kinds
''' from v.xml through elemente, and changing the kind refills the classes from klasse.xml. The
''' event group is confirmed first; B_OK_Ein then stores the referee settings, locks all groups and
''' enables menu entries on Form1 and speicher, and ÄNDERN unlocks everything again. Closing only
''' hides the form, so the fields keep their values between showings.
''' </summary>
Public Class VEinstellungen
    ''' <summary>
    ''' After B_OK_Ein the names in A to H match the chosen count: seats beyond it are blank, or
    ''' dash placeholders when fewer than four were chosen.
    ''' </summary>
    Public A, B, C, D, EE, F, G, H, Beobachter As String
    Public Matte As String
    Public Sprache, Drucker As String
    ''' <summary>
    ''' Starts at Date.MinValue, which is below the DateTimePicker's MinDate, so Load restores
    ''' nothing until a confirm has stored a date.
    ''' </summary>
    Public DATUM As Date
    Public Veranstaltung, Veran, Veran_M, Veran_A, Veran_N, Veran_O As String
    Public Video, Stopuhr, blau, koka As Boolean
    ''' <summary>
    ''' B_OK_KR stores the raw chosen count here, while B_OK_Ein maps counts 1 to 8 onto 4 or 5.
    ''' </summary>
    Public maxKR As Integer
    Private XMLDATEIN As String
    ''' <summary>
    ''' While this is False, closing the form only hides it; it must be set True before Close for
    ''' the form to really close.
    ''' </summary>
    Public schliessen As Boolean = False

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' The close is cancelled and the form hidden, so this instance and its field values
        ' survive for the next Show.
        If schliessen = False Then
            Me.Hide()
            e.Cancel = True
        End If
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Alle Elemente auffüllen
        Dim xmlDokument1 As New Xml.XmlDocument()
        ' The path is relative to the working directory, and the root must be "krs" with every
        ' child carrying a "bereich" attribute; GetNamedItem returns Nothing for a missing
        ' attribute, and reading .Value then throws.
        xmlDokument1.Load("downloaded.php")

        Dim Wurzel As Xml.XmlNode = xmlDokument1.SelectSingleNode("krs")
        Dim Knoten As Xml.XmlNode
        For Each Knoten In Wurzel.ChildNodes
            ' IndexOf returns -1 for an absent item, so each level appears only once however many
            ' nodes share it.
            If CB_VNiveau.Items.IndexOf(Knoten.Attributes.GetNamedItem("bereich").Value) <= -1 Then
                CB_VNiveau.Items.Add(Knoten.Attributes.GetNamedItem("bereich").Value)
            End If
        Next
        ' Setting Sorted after filling also sorts the items already in the list.
        CB_VNiveau.Sorted = True
        ' Controls are restored only after an earlier confirm has set DATUM to a real date.
        If DATUM >= DTP_Veran.MinDate Then
            DTP_Veran.Value = DATUM
            ChB_Koka.Checked = koka
            CB_VArt.Text = Veran_M
            CB_VKlasse.Text = Veran_A
            CB_VNiveau.Text = Veran_N
            CB_VOrt.Text = Veran_O

            CB_MatteNr.Text = Matte
            ' After B_OK_Ein this shows the mapped value 4 or 5, not the count originally picked.
            CB_AnzKR.Text = maxKR

            CB_KR_A_Ein.Text = A
            CB_KR_B_Ein.Text = B
            CB_KR_C_Ein.Text = C
            CB_KR_D_Ein.Text = D
            CB_KR_E_Ein.Text = EE
            CB_KR_F_Ein.Text = F
            CB_KR_G_Ein.Text = G
            CB_KR_H_Ein.Text = H
            CB_Beob.Text = Beobachter
        End If
        ' This overrides the koka value restored above, so the box follows the options form on
        ' each load.
        ChB_Koka.Checked = optionen.ChB_noKoka.Checked
        ChB_blau.Checked = optionen.ChB_blau.Checked
        getlang()
    End Sub

    Private Sub B_OK_V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK_V.Click
        ' Kind, class and level are required; the place may stay empty.
        If (CB_VArt.Text = "" Or CB_VKlasse.Text = "" Or CB_VNiveau.Text = "") Then
            MessageBox.Show(optionen.sprache("pflichtfeld"), optionen.sprache("fehler"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' Erscheinbar machen
        GB_KR.Visible = True
        GB_V.Enabled = False
        GB_B.Visible = True

        ' Einstellen der Variabeln
        DATUM = DTP_Veran.Text
        Veran_M = CB_VArt.Text
        Veran_A = CB_VKlasse.Text
        Veran_N = CB_VNiveau.Text
        Veran_O = CB_VOrt.Text

        ' For example, M "Turnier", N "Nord", A "U15" and O "Stadt" give "Turnier Nord U15 in
        ' Stadt" and a Veran of "Turnier_Nord_U15".
        Veranstaltung = Veran_M & " " & Veran_N & " " & Veran_A & " in " & Veran_O
        Veran = Veran_M & "_" & Veran_N & "_" & Veran_A
        ' For these three levels the level part is dropped, so the same example gives
        ' "Turnier_U15".
        If Veran_N = "Südwest" Or Veran_N = "DJB" Or Veran_N = "Luxembourg" Then
            Veran = Veran_M & "_" & Veran_A
        End If
        ' Language and printer are copied from the options form at confirm time and do not follow
        ' later changes there.
        Sprache = optionen.CB_Konf_Sprache.Text
        Drucker = optionen.CB_Konf_Drucker.Text
        GB_B.Visible = True
        B_OK_Ein.Visible = True
        B_ÄND_Ein.Visible = True
    End Sub
    Private Sub B_OK_KR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK_KR.Click
        ' Erscheinbar machen

        GB_B.Visible = True
        B_OK_Ein.Visible = True
        B_ÄND_Ein.Visible = True
        ' Implicit conversion of the text; with no count selected the text is empty and is
        ' rejected first, since the conversion would throw.
        If CB_AnzKR.Text = "" Then
            MessageBox.Show(optionen.sprache("pflichtfeld"), optionen.sprache("fehler"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' The implicit conversion throws an InvalidCastException if the text is not a number.
        maxKR = CB_AnzKR.Text
        Matte = CB_MatteNr.Text
    End Sub

    Private Sub B_OK_Ein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK_Ein.Click
        ' Einstellungen speichern und Labelübrschriften ändern
        If CB_AnzKR.Text = "" Then
            MessageBox.Show(optionen.sprache("pflichtfeld"), optionen.sprache("fehler"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' After ÄNDERN the event group is open again; its values are taken over here.
        If GB_V.Enabled Then
            ' If a required field is empty, the event handler shows the message and returns before
            ' disabling GB_V, so the following check stops here.
            B_OK_V_Click(sender, e)
            If GB_V.Enabled Then Exit Sub
        End If
        maxKR = CB_AnzKR.Text
        Matte = CB_MatteNr.Text

        ' The groups stay locked until ÄNDERN enables them again.
        GB_B.Enabled = False
        B_OK_Ein.Enabled = False

        GB_V.Enabled = False
        GB_KR.Enabled = False
        ' These flags follow the boxes on every confirm, so unchecking a box before a later
        ' confirm resets them.
        Video = ChB_Video.Checked
        koka = ChB_Koka.Checked

        A = CB_KR_A_Ein.Text
        B = CB_KR_B_Ein.Text
        C = CB_KR_C_Ein.Text
        D = CB_KR_D_Ein.Text
        EE = CB_KR_E_Ein.Text
        F = CB_KR_F_Ein.Text
        G = CB_KR_G_Ein.Text
        H = CB_KR_H_Ein.Text

        ' Names in seats beyond the count are cleared, so hidden boxes that still hold old text
        ' are not passed on; for example, maxKR 3 keeps only A, B and C, and a count of 8 keeps
        ' all eight.
        Select Case maxKR
            Case 1
                B = ""
                C = ""
                D = ""
                EE = ""
                F = ""
                G = ""
                H = ""
            Case 2
                C = ""
                D = ""
                EE = ""
                F = ""
                G = ""
                H = ""
            Case 3
                D = ""
                EE = ""
                F = ""
                G = ""
                H = ""
            Case 4
                EE = ""
                F = ""
                G = ""
                H = ""
            Case 5

                F = ""
                G = ""
                H = ""
            Case 6
                G = ""
                H = ""
            Case 7
                H = ""
        End Select

        Beobachter = CB_Beob.Text
        ' Fewer than four referees are padded to four seats with dash strings. For example, a
        ' count of 2 turns empty C and D into dashes and sets maxKR to 4. The three dash strings
        ' differ in length, so B, C and D never hold the same placeholder.
        If maxKR = 1 Then
            maxKR = 4
            If B = "" Then B = "---------"
            If C = "" Then C = "----------"
            If D = "" Then D = "-----------"
        End If
        If maxKR = 2 Then
            maxKR = 4
            If C = "" Then C = "----------"
            If D = "" Then D = "-----------"
        End If

        If maxKR = 3 Then
            maxKR = 4
            If D = "" Then D = "-----------"
        End If
        ' Counts of 6 to 8 become 5, so every count from 1 to 8 ends as 4 or 5.
        If maxKR > 5 Then maxKR = 5
        ' Menüpunkt verfügbar machen
        Form1.TSMenu4.Enabled = True ' wettkampf übertragen
        Form1.TSMenu5.Enabled = True 'normal
        Form1.TSMenu6.Enabled = True 'beoachten
        Form1.TSMenu9.Enabled = True 'beobachtungsfrage
        speicher.Button1.Enabled = True 'speicheröffnen
    End Sub

    ''' <summary>
    ''' Reopens every group for editing; the two separate OK buttons stay off, so B_OK_Ein alone
    ''' confirms and pulls in the event values through B_OK_V_Click.
    ''' </summary>
    Private Sub B_ÄND_Ein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ÄND_Ein.Click
        GB_V.Enabled = True
        GB_KR.Enabled = True
        GB_B.Enabled = True
        B_OK_Ein.Enabled = True
        B_OK_V.Enabled = False
        B_OK_KR.Enabled = False
    End Sub

    Private Sub CB_AnzKR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_AnzKR.SelectedIndexChanged
        ' Button1 opens the createlists dialog and is enabled only once a count has been picked.
        Button1.Enabled = True
        ' Every seat is hidden first except A, then seats are shown up to the chosen count, so
        ' lowering the count hides the seats above it again.
        CB_KR_A_Ein.Visible = True
        CB_KR_B_Ein.Visible = False
        CB_KR_C_Ein.Visible = False
        CB_KR_D_Ein.Visible = False
        CB_KR_E_Ein.Visible = False
        CB_KR_F_Ein.Visible = False
        CB_KR_G_Ein.Visible = False
        CB_KR_H_Ein.Visible = False


        L_KR_A_Ein.Visible = True
        L_KR_B_Ein.Visible = False
        L_KR_C_Ein.Visible = False
        L_KR_D_Ein.Visible = False
        L_KR_E_Ein.Visible = False
        L_KR_F_Ein.Visible = False
        L_KR_G_Ein.Visible = False
        L_KR_H_Ein.Visible = False

        ' The count text is compared as a string; for the single digits "1" to "8" this orders
        ' like the numbers, so "3" shows seats B and C as well as A.
        If CB_AnzKR.Text > "1" Then
            L_KR_B_Ein.Visible = True
            CB_KR_B_Ein.Visible = True
        End If
        If CB_AnzKR.Text > "2" Then
            L_KR_C_Ein.Visible = True
            CB_KR_C_Ein.Visible = True
        End If
        If CB_AnzKR.Text > "3" Then
            L_KR_D_Ein.Visible = True
            CB_KR_D_Ein.Visible = True
        End If
        If CB_AnzKR.Text > "4" Then
            L_KR_E_Ein.Visible = True
            CB_KR_E_Ein.Visible = True
        End If
        If CB_AnzKR.Text > "5" Then
            L_KR_F_Ein.Visible = True
            CB_KR_F_Ein.Visible = True
        End If
        If CB_AnzKR.Text > "6" Then
            L_KR_G_Ein.Visible = True
            CB_KR_G_Ein.Visible = True
        End If
        If CB_AnzKR.Text > "7" Then
            L_KR_H_Ein.Visible = True
            CB_KR_H_Ein.Visible = True
        End If

    End Sub

    Private Sub PB_Ein3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PB_Ein3.Click

    End Sub

    ''' <summary>
    ''' Switching between tournament and championship refills the kind list for the current level.
    ''' </summary>
    Private Sub ChB_VT_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ChB_VT.CheckedChanged
        elemente()
    End Sub

    Private Sub L_copyright2_Click(sender As Object, e As EventArgs) Handles L_copyright2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        createlists.ShowDialog()
    End Sub
    ''' <summary>
    ''' Re-reads every caption from optionen.sprache; the title is prefixed with Form1.offen.
    ''' </summary>
    Public Sub getlang()
        Me.Text = Form1.offen.ToString & "| " & optionen.sprache("veranst")
        GB_V.Text = optionen.sprache("veranst")
        L_DAT.Text = optionen.sprache("datum")
        B_OK_Ein.Text = optionen.sprache("ok")
        B_OK_KR.Text = optionen.sprache("ok")
        B_OK_V.Text = optionen.sprache("ok")
        ChB_Koka.Text = optionen.sprache("no-koka")

        L_VNiveau.Text = optionen.sprache("niveau")
        L_VT.Text = optionen.sprache("turnier")
        L_VArt.Text = optionen.sprache("meistersch") & "/" & optionen.sprache("turnier")
        L_VKlasse.Text = optionen.sprache("altersk")
        L_VOrt.Text = optionen.sprache("ort")

        GB_KR.Text = optionen.sprache("krs")

        L_MatteNr.Text = optionen.sprache("matte")
        L_AnzKR.Text = optionen.sprache("anzahl")
        Button1.Text = optionen.sprache("bearbeiten")

        L_KR_A_Ein.Text = optionen.sprache("kr") & " A"
        L_KR_B_Ein.Text = optionen.sprache("kr") & " B"
        L_KR_C_Ein.Text = optionen.sprache("kr") & " C"
        L_KR_D_Ein.Text = optionen.sprache("kr") & " D"
        L_KR_E_Ein.Text = optionen.sprache("kr") & " E"
        L_KR_F_Ein.Text = optionen.sprache("kr") & " F"
        L_KR_G_Ein.Text = optionen.sprache("kr") & " G"
        L_KR_H_Ein.Text = optionen.sprache("kr") & " H"

        GB_B.Text = optionen.sprache("beob")
        ChB_Video.Text = optionen.sprache("video")
        B_ÄND_Ein.Text = optionen.sprache("aendern")
    End Sub


    ''' <summary>
    ''' Unlike Video and koka, which are stored only on confirm, blau follows the box as soon as it
    ''' changes.
    ''' </summary>
    Private Sub ChB_blau_CheckedChanged(sender As Object, e As EventArgs) Handles ChB_blau.CheckedChanged
        blau = ChB_blau.Checked
    End Sub

    Private Sub CB_VNiveau_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_VNiveau.SelectedIndexChanged
        elemente()
    End Sub
    Public Sub elemente()
        ' Alle Elemente auffüllen

        Dim xmlDokument As New Xml.XmlDocument()
        ' The root must be "veranstaltungen"; nodes named "t" are used while ChB_VT is checked and
        ' nodes named "m" otherwise.
        xmlDokument.Load("v.xml")
        Dim Wurzel As Xml.XmlNode = xmlDokument.SelectSingleNode("veranstaltungen")
        Dim Knoten As Xml.XmlNode
        ' The list is cleared first, so repeated level changes do not pile up entries.
        CB_VArt.Items.Clear()
        For Each Knoten In Wurzel.ChildNodes

            If ChB_VT.Checked = True Then
                If Knoten.Name = "t" Then
                    ' "niveau" holds levels separated by "|", and the appended "|" adds an empty
                    ' last element: "A|B" becomes {"A", "B", ""}. With an empty level text, that
                    ' empty element matches every node of the chosen kind.
                    Dim stringi() As String = (Knoten.Attributes.GetNamedItem("niveau").Value & "|").Split("|"c)
                    For ii As Integer = 0 To stringi.Length - 1
                        If stringi(ii) = CB_VNiveau.Text.ToString Then
                            CB_VArt.Items.Add(Knoten.Attributes.GetNamedItem("name").Value)
                        End If
                    Next
                End If
            Else
                If Knoten.Name = "m" Then

                    Dim stringi() As String = (Knoten.Attributes.GetNamedItem("niveau").Value & "|").ToString().Split("|"c)
                    For ii As Integer = 0 To stringi.Length - 1

                        If stringi(ii) = CB_VNiveau.Text.ToString Then
                            CB_VArt.Items.Add(Knoten.Attributes.GetNamedItem("name").Value)
                        End If
                    Next

                End If
            End If
        Next

    End Sub

    Private Sub CB_VArt_TextChanged(sender As Object, e As EventArgs) Handles CB_VArt.TextChanged
        ' klasse.xml is reread on every text change, including each typed character, and all its
        ' non-empty names are listed whatever kind is chosen.
        Dim xmlDokument As New Xml.XmlDocument()
        xmlDokument.Load("klasse.xml")
        Dim Wurzel As Xml.XmlNode = xmlDokument.SelectSingleNode("klasse")
        Dim Knoten As Xml.XmlNode
        CB_VKlasse.Items.Clear()
        For Each Knoten In Wurzel.ChildNodes
            If Knoten.Attributes.GetNamedItem("name").Value <> "" Then CB_VKlasse.Items.Add(Knoten.Attributes.GetNamedItem("name").Value)
        Next

    End Sub
End Class
