Imports System.Xml
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OOexport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' i, j and x are the loop counters of ausfuellen, whose For loops use these fields rather than
    ''' locals, so their last values remain after an export.
    ''' </summary>
    Public x, y, z, j, j2, i As Integer
    ''' <summary>
    ''' olds and news are parallel lists: index k of olds holds a placeholder and index k of news
    ''' holds its replacement. id is the next free index and must equal olds.Count whenever xreplace
    ''' runs.
    ''' </summary>
    Public olds As New ArrayList
    Public news As New ArrayList
    Public id As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose sits in Finally so it still runs if disposing the designer components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OOexport))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChB_Upload = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 93)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(300, 41)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Exportieren"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 140)
        Me.ProgressBar1.Maximum = 200
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(300, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 24)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(217, 17)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "ODS -Datei in Standart-Programm öffnen"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(275, 26)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "(erfordert OpenOffice ab Version 1.1, Microsoft Office ab " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 2007 Service" & _
            " Pack 2 oder ähnliche Software)"
        '
        'ChB_Upload
        '
        Me.ChB_Upload.AutoSize = True
        Me.ChB_Upload.Location = New System.Drawing.Point(12, 70)
        Me.ChB_Upload.Name = "ChB_Upload"
        Me.ChB_Upload.Size = New System.Drawing.Size(60, 17)
        Me.ChB_Upload.TabIndex = 4
        Me.ChB_Upload.Text = "Upload"
        Me.ChB_Upload.UseVisualStyleBackColor = True
        '
        'OOexport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 175)
        Me.Controls.Add(Me.ChB_Upload)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "OOexport"
        Me.Text = "Export"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChB_Upload As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Runs 7z.exe with datei as working directory, so x extracts the template there and -aoa
    ''' overwrites the files of the previous export. The -2017 template is used when Chb_NoYuko is
    ''' checked, the 5 variant when maxKR is 5; e.g. maxKR 4 with the box unchecked picks
    ''' BeobachtungSRC.ods. WaitForExit makes content.xml present before exportieren loads it. The
    ''' working directory is then set to the startup path, not to whatever it was before the call.
    ''' </summary>
    Public Sub entzipfile()
        Dim processinfo As New ProcessStartInfo
        Dim pfad = Application.StartupPath
        IO.Directory.SetCurrentDirectory(Application.StartupPath & "\datei\")
        processinfo.FileName = "..\7zip\7z.exe"
        If VEinstellungen.maxKR = 5 And optionen.Chb_NoYuko.Checked Then
            processinfo.Arguments = "x ..\BeobachtungSRC5-2017.ods -aoa"
        ElseIf optionen.Chb_NoYuko.Checked Then
            processinfo.Arguments = "x ..\BeobachtungSRC-2017.ods -aoa"
        Else
            If VEinstellungen.maxKR = 5 Then
                processinfo.Arguments = "x ..\BeobachtungSRC5.ods -aoa"
            Else
                processinfo.Arguments = "x ..\BeobachtungSRC.ods -aoa"
            End If
        End If
        processinfo.WindowStyle = ProcessWindowStyle.Hidden
        Process.Start(processinfo).WaitForExit()
        IO.Directory.SetCurrentDirectory(pfad)
    End Sub
    ''' <summary>
    ''' Packs the contents of datei, the working directory during the call, as a zip named
    ''' archive.ods. Because of the leading ..\, zielpfad is taken relative to the startup path, so
    ''' it must be a relative folder name. WaitForExit makes the archive complete before convert or
    ''' the upload reads it.
    ''' </summary>
    Public Sub zipfile()
        Dim processinfo As New ProcessStartInfo
        Dim pfad = Application.StartupPath
        IO.Directory.SetCurrentDirectory(Application.StartupPath & "\datei\")
        processinfo.FileName = "..\7zip\7z.exe"
        processinfo.Arguments = "a -tzip ..\" & Form1.zielpfad & "\archive.ods"
        processinfo.WindowStyle = ProcessWindowStyle.Hidden
        Process.Start(processinfo).WaitForExit()
        IO.Directory.SetCurrentDirectory(pfad)
    End Sub
    ''' <summary>
    ''' soffice.exe is resolved against the working directory that zipfile left at the startup path;
    ''' Calc opens archive.ods with -view, and the process is not waited for.
    ''' </summary>
    Sub convert()

        Dim psi As New ProcessStartInfo
        psi.FileName = "OOo\program\soffice.exe"
        psi.Arguments = "-calc -view " & Form1.zielpfad & "\archive.ods -nologo"
        Process.Start(psi)
    End Sub

    ''' <summary>
    ''' The export runs first, so the upload always sends the archive just written. The form closes
    ''' after the upload returns, or right after the export when Upload is unchecked.
    ''' </summary>
    Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        exportieren()
        If ChB_Upload.Checked Then

            Dim strDestURL As String = ""
            strDestURL = "ftp://upload.example/kras/krgd/"
            ' Login and password are the ftpBenutzer and ftpPasswort options of settings.xml.
            Dim Xmlfile As New XmlDocument
            ' settings.xml is loaded relative to the working directory. If the settings element or
            ' either attribute is missing, a Nothing is dereferenced and the click throws before
            ' Close.
            Xmlfile.Load("settings.xml")
            Dim Sub1 As XmlNode = Xmlfile.SelectSingleNode("settings")
            Dim benutzer As String = Sub1.Attributes.GetNamedItem("ftpBenutzer").Value
            Dim passwort As String = Sub1.Attributes.GetNamedItem("ftpPasswort").Value
            ' Remote name pattern, e.g. Veran 3, Matte 2 and Beobachter "X" give
            ' "BEOB_<year>_3_M2_Beob_X.ods"; UploadFile times out after 500 ms. It shows no progress
            ' dialog: Mono's dialog for it fails in its constructor, so the upload would never start.
            My.Computer.Network.UploadFile(System.IO.Path.GetFullPath(Form1.zielpfad & "\archive.ods"), _
                                           strDestURL & "BEOB_" & VEinstellungen.DATUM.Year.ToString() & "_" & _
                                            VEinstellungen.Veran.ToString() & "_" & "M" & VEinstellungen.Matte & "_" & "Beob_" & VEinstellungen.Beobachter & ".ods", _
                                           benutzer, _
                                           passwort, _
                                           False, _
                                           500, _
                                           FileIO.UICancelOption.DoNothing)

        End If
        Close()
    End Sub
    ''' <summary>
    ''' Only queues the pair; the document is untouched until xreplaces runs. Add appends at index
    ''' Count and the next line overwrites index id, so both stay in step only while id equals the
    ''' list length, which ausfuellen ensures by clearing the lists and id together.
    ''' </summary>
    Public Sub xreplace(ByVal oldvalue As String, ByVal newvalue As String, ByVal root As XmlNode, ByVal xname As XmlNamespaceManager)
        olds.Add(id)
        olds.Item(id) = oldvalue
        news.Add(id)
        news.Item(id) = newvalue
        id += 1
    End Sub
    ''' <summary>
    ''' Walks the children of the table node except column definitions, and in each row every cell
    ''' that has child nodes, expecting a text:p in it. The paragraph's InnerXml must equal a queued
    ''' placeholder exactly. IndexOf returns the first match, so a placeholder queued twice gets its
    ''' first value. The value is written as XML, so span markup becomes elements, and an empty
    ''' value becomes a single space.
    ''' </summary>
    Public Sub xreplaces(ByVal oldvalue As ArrayList, ByVal newvalue As ArrayList, ByVal root As XmlNode, ByVal xname As XmlNamespaceManager)
        For Each el As XmlNode In root.ChildNodes
            If el.Name <> "table:table-column" Then
                For Each el2 As XmlNode In el.ChildNodes
                    If el2.HasChildNodes Then
                        If el2.HasChildNodes Then
                            Dim x As Integer = oldvalue.IndexOf(el2.SelectSingleNode("text:p", xname).InnerXml)
                            If x > -1 Then
                                If newvalue.Item(x) = "" Then
                                    el2.SelectSingleNode("text:p", xname).InnerXml = " "
                                Else
                                    el2.SelectSingleNode("text:p", xname).InnerXml = newvalue.Item(x)
                                End If
                            End If
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Same walk as xreplaces, but for one pair, so each call scans the whole table; n placeholders
    ''' cost n scans instead of one.
    ''' </summary>
    Public Sub xreplaceorg(ByVal oldvalue As String, ByVal newvalue As String, ByVal root As XmlNode, ByVal xname As XmlNamespaceManager)
        For Each el As XmlNode In root.ChildNodes
            If el.Name <> "table:table-column" Then
                For Each el2 As XmlNode In el.ChildNodes
                    If el2.HasChildNodes Then
                        If el2.HasChildNodes Then
                            If el2.SelectSingleNode("text:p", xname).InnerXml = oldvalue Then
                                If newvalue = "" Then

                                    el2.SelectSingleNode("text:p", xname).InnerXml = " "
                                Else
                                    el2.SelectSingleNode("text:p", xname).InnerXml = newvalue
                                End If
                            End If
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Fills Beobachtung and VEinstellungen with sample data for six fights and four referees, so
    ''' ausfuellen has something to write. maxKR 4 selects a non-5 template, and Kampf(0) = 6 makes
    ''' ausfuellen export fights 1 to 6.
    ''' </summary>
    Public Sub filldata()

        VEinstellungen.A = "TestKR_A"

        Beobachtung.BEOB(1, 1, 1) = "Yr"
        Beobachtung.BEOB(1, 1, 2) = "Ww"
        Beobachtung.BEOB(1, 1, 3) = "Sr(Rol)"
        Beobachtung.BEOB(1, 1, 4) = "Kw=Yw"

        Beobachtung.BEOB(1, 2, 4) = "Kw=Yw"
        Beobachtung.BEOB(1, 3, 4) = "Yw"


        Beobachtung.BEOB(1, 1, 5) = "Ir"
        Beobachtung.BEOB(2, 1, 1) = "Iw=Yw"
        Beobachtung.BEOB(2, 2, 1) = "Yw"
        Beobachtung.BEOB(2, 3, 1) = "Yw"
        Beobachtung.BEOB(3, 1, 1) = "Iw"
        Beobachtung.BEOB(4, 1, 1) = "Yr=Ww"
        Beobachtung.BEOB(4, 2, 1) = "Yr=Ww"
        Beobachtung.BEOB(4, 3, 1) = "Yr=Ww"
        Beobachtung.BEOB(4, 1, 2) = "N"
        Beobachtung.BEOB(4, 1, 3) = "Kr"
        Beobachtung.BEOB(5, 1, 1) = "Yr"
        Beobachtung.BEOB(5, 1, 2) = "Wr"
        Beobachtung.BEOB(6, 1, 1) = "Ir"

        ' Beobachterbeurteilung Reihenfolge bei Auswertungen 
        Beobachtung.BEOB_HKR(1) = "A"
        Beobachtung.BEOB_HKR(2) = "B"
        Beobachtung.BEOB_HKR(3) = "C"
        Beobachtung.BEOB_HKR(4) = "C"
        Beobachtung.BEOB_HKR(5) = "B"
        Beobachtung.BEOB_HKR(6) = "A"
        Beobachtung.BEOB_ARL(1) = "B"
        Beobachtung.BEOB_ARR(1) = "C"
        Beobachtung.BEOB_ARL(2) = "A"
        Beobachtung.BEOB_ARR(2) = "C"
        Beobachtung.BEOB_ARL(3) = "B"
        Beobachtung.BEOB_ARR(3) = "A"
        Beobachtung.BEOB_ARL(4) = "B"
        Beobachtung.BEOB_ARR(4) = "A"
        Beobachtung.BEOB_ARL(5) = "A"
        Beobachtung.BEOB_ARR(5) = "C"
        Beobachtung.BEOB_ARL(6) = "B"
        Beobachtung.BEOB_ARR(6) = "C"

        ' Every action cell of fights 1 to 6 first gets black text on white, and the lines below
        ' override a few; e.g. fight 2, row 1, action 1 ends with FB rot and ZFB Khaki.
        For i As Integer = 1 To 6
            Beobachtung.SWG(i) = "L"
            Beobachtung.KAMPFZEIT(i) = "2:00"
            For j As Integer = 1 To 3
                For x As Integer = 1 To 10
                    Beobachtung.FB(i, j, x) = "schwarz"
                    Beobachtung.ZFB(i, j, x) = "weiss"
                Next
            Next
        Next

        Beobachtung.FB(1, 1, 4) = "rot"
        Beobachtung.FB(1, 2, 4) = "rot"
        Beobachtung.FB(2, 1, 1) = "rot"
        Beobachtung.ZFB(2, 1, 1) = "Khaki"
        Beobachtung.FB(4, 1, 1) = "rot"
        Beobachtung.ZFB(4, 1, 1) = "LightCoral"
        Beobachtung.FB(4, 2, 1) = "rot"
        Beobachtung.ZFB(4, 2, 1) = "LightCoral"
        Beobachtung.FB(4, 3, 1) = "rot"
        Beobachtung.ZFB(4, 3, 1) = "LightCoral"

        'Datum
        VEinstellungen.DATUM = Today
        VEinstellungen.Veranstaltung = "Ringelpitz mit anfassen hier"
        VEinstellungen.Beobachter = "de Cheffe selbst"

        ' This overwrites the TestKR_A set above, so KR_A is what gets exported.
        VEinstellungen.A = "KR_A"
        VEinstellungen.B = "KR_B"
        VEinstellungen.C = "KR_C"
        VEinstellungen.D = "KR_D"

        VEinstellungen.maxKR = 4
        Beobachtung.maxSeite = 6

        Beobachtung.Kampf(0) = 6

    End Sub

    Private Sub OOexport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The dialog starts with CheckBox1 mirroring the ODS-standard option in optionen.
        CheckBox1.Checked = optionen.ChB_ODS_Standard.Checked
    End Sub

    Public Sub exportieren()
        ' Unpacks the template into datei, writes the observation into its content.xml and packs
        ' datei again into Beobachtung\archive.ods.
        Dim inhalt As String = Application.StartupPath & "\datei\content.xml"
        Dim xdoc As New XmlDocument
        ' Kept as it is, so no line breaks get into the cells when it is saved again.
        xdoc.PreserveWhitespace = True
        ' Progress advances in steps of 50 up to the bar's Maximum of 200: one step each after
        ' unzip, fill, save and zip.
        ProgressBar1.Value = 0
        ' datei is shipped empty (everything in it is packed into the sheet), so it may be missing.
        IO.Directory.CreateDirectory(Application.StartupPath & "\datei")
        entzipfile()
        ProgressBar1.Value = 50
        xdoc.Load(inhalt)
        ausfuellen(xdoc)
        ProgressBar1.Value = 100
        xdoc.Save(inhalt)
        ProgressBar1.Value = 150
        zipfile()
        ProgressBar1.Value = 200
        ' "Kampf ansehen" in Beobachtung calls this without showing the dialog and always opens the
        ' sheet; from the dialog CheckBox1 decides.
        If CheckBox1.Checked Or Not Visible Then convert()
    End Sub

    Public Sub ausfuellen(ByVal xdoc As XmlDocument)
        ' Every template cell holds one placeholder "#NAME#". The pairs are queued with xreplace and
        ' written in one pass by xreplaces; the sheet shows fights 1 to Kampf(0), the current one
        ' included. The values go in as XML, so their text is escaped.
        Dim xname As New XmlNamespaceManager(xdoc.NameTable)
        xname.AddNamespace("table", "urn:oasis:names:tc:opendocument:xmlns:table:1.0")
        xname.AddNamespace("text", "urn:oasis:names:tc:opendocument:xmlns:text:1.0")
        ' Only the first table:table in the document is filled, and its rows must be direct
        ' children of that table for both xreplaces and the style pass to reach them.
        Dim root As XmlNode = xdoc.SelectSingleNode("//table:table", xname)
        Dim zfarben As New Dictionary(Of String, String)
        ' A second export from the same dialog must not find the pairs of the first one.
        olds.Clear()
        news.Clear()
        id = 0

        xreplace("#Veranstaltung#", Security.SecurityElement.Escape(VEinstellungen.Veranstaltung), root, xname)
        xreplace("#DATUM#", VEinstellungen.DATUM.ToShortDateString, root, xname)
        xreplace("#Beobachter#", Security.SecurityElement.Escape(VEinstellungen.Beobachter), root, xname)
        xreplace("#KR_A#", Security.SecurityElement.Escape(VEinstellungen.A), root, xname)
        xreplace("#KR_B#", Security.SecurityElement.Escape(VEinstellungen.B), root, xname)
        xreplace("#KR_C#", Security.SecurityElement.Escape(VEinstellungen.C), root, xname)
        xreplace("#KR_D#", Security.SecurityElement.Escape(VEinstellungen.D), root, xname)
        xreplace("#KR_E#", Security.SecurityElement.Escape(VEinstellungen.EE), root, xname)

        ' maxSeite is overwritten with Kampf(0). With Kampf(0) = 0 the loop runs no times, and
        ' every fight placeholder is blanked below.
        Beobachtung.maxSeite = Beobachtung.Kampf(0)
        For i = 1 To Beobachtung.maxSeite
            xreplace("#KAMPFZEIT_" & i & "#", Beobachtung.KAMPFZEIT(i), root, xname)
            xreplace("#SWG_" & i & "#", Beobachtung.SWG(i), root, xname)
            xreplace("#BEOB_HKR_" & i & "#", Beobachtung.BEOB_HKR(i), root, xname)
            xreplace("#BEOB_ARL_" & i & "#", Beobachtung.BEOB_ARL(i), root, xname)
            xreplace("#BEOB_ARR_" & i & "#", Beobachtung.BEOB_ARR(i), root, xname)
            ' Rows 1 to 3 of a fight are HKR, ARL and ARR, columns 1 to 10 the actions. The text
            ' colour FB becomes the text style "FB_<colour>", the cell colour ZFB the cell style
            ' "ZFB_<colour>"; the template defines those for red, Khaki and LightCoral.
            For j = 1 To 3
                For x = 1 To 10
                    Dim platz As String = "#BEOB_" & i & "_" & j & "_" & x & "#"
                    ' Escaping runs before the span is wrapped around the value, so a "<" typed in
                    ' an observation stays text while the span stays markup. Example: fight 2, row
                    ' 1, action 1 with BEOB Iw=Yw and FB rot queues #BEOB_2_1_1# with <text:span
                    ' text:style-name="FB_rot">Iw=Yw</text:span>. Its ZFB Khaki records the
                    ' placeholder for the style ZFB_Khaki. An empty value gets no span.
                    Dim wert As String = Security.SecurityElement.Escape(Beobachtung.BEOB(i, j, x))
                    If wert <> "" And Beobachtung.FB(i, j, x) <> "" Then
                        wert = "<text:span text:style-name=""FB_" & Beobachtung.FB(i, j, x) & """>" & wert & "</text:span>"
                    End If
                    xreplace(platz, wert, root, xname)
                    If Beobachtung.ZFB(i, j, x) <> "" Then zfarben(platz) = Beobachtung.ZFB(i, j, x)
                Next
            Next
        Next

        ' The cell styles are set while the cells still hold their placeholders; placeholders of
        ' fights not observed (the template holds more) are left blank.
        For Each el As XmlElement In root.SelectNodes("table:table-row/table:table-cell", xname)
            If zfarben.ContainsKey(el.InnerText) Then
                el.SetAttribute("style-name", xname.LookupNamespace("table"), "ZFB_" & zfarben(el.InnerText))
            End If
            ' A placeholder not already queued is queued with an empty value, which xreplaces
            ' turns into a space. The Contains check queues each one only once.
            If el.InnerText.StartsWith("#") And el.InnerText.EndsWith("#") And Not olds.Contains(el.InnerText) Then
                xreplace(el.InnerText, "", root, xname)
            End If
        Next
        ' One pass writes all queued pairs. It runs after the style pass, which needed the
        ' placeholders still in the cells.
        xreplaces(olds, news, root, xname)
    End Sub
End Class
