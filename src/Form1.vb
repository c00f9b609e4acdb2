''' <summary>
''' Main window of the program: a full-width menu bar that opens the other forms and gives each
''' running copy its own number, colour and screen row. On load it numbers itself from the window
''' titles of other copies, loads the saved options, may show the update dialog, then fills captions
''' from the language table in optionen and sets the working folders. The other forms read these
''' public paths and the flags from here. Closing asks for confirmation unless schliessen has been
''' set to True first.
''' </summary>
Public Class Form1
    Public quellpfad, formpfad, zielpfad, savepfad, archivpfad As String
    Public v, cyear As String
    Public schliessen As Boolean = False
    Public offen As Integer

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim dgt As DialogResult
        ' Other code can set schliessen to True to close without the question; otherwise the
        ' default button is No, so pressing Enter keeps the window open.
        If schliessen = False Then
            dgt = MessageBox.Show(optionen.sprache("beenden-text"), optionen.sprache("beenden"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If dgt = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        Else
            e.Cancel = False
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sonantzeige As Integer = 1
        Dim sonantzeigeerg As String
        ' Every running copy of this program whose window title holds a "|" adds to the count. The new
        ' copy takes the highest number found plus one, so gaps left by closed copies are not
        ' reused. For example, titles "1| ..." and "3| ..." give 4.
        For Each p As Process In Process.GetProcessesByName(IO.Path.GetFileNameWithoutExtension(Application.ExecutablePath))
            If InStr(p.MainWindowTitle, "|") > 0 Then
                sonantzeigeerg = p.MainWindowTitle.Remove(p.MainWindowTitle.IndexOf("|"))
                ' sonantzeigeerg holds the text before the "|" and is compared as a number, so
                ' only titles that begin with a number fit this scheme.
                If sonantzeigeerg >= sonantzeige Then
                    sonantzeige = sonantzeigeerg + 1
                End If
            End If
        Next
        offen = sonantzeige
        ' Only copy 1 shows the Augen form. Copies 1 to 6 each get their own pastel menu colour,
        ' and any later copy is grey.
        If offen = 1 Then
            Augen.Show()
            MenuStrip1.BackColor = Color.FromArgb(255, 255, 200, 200)
        ElseIf offen = 2 Then
            MenuStrip1.BackColor = Color.FromArgb(255, 200, 255, 200)
        ElseIf offen = 3 Then
            MenuStrip1.BackColor = Color.FromArgb(255, 200, 200, 255)
        ElseIf offen = 4 Then
            MenuStrip1.BackColor = Color.FromArgb(255, 255, 255, 200)
        ElseIf offen = 5 Then
            MenuStrip1.BackColor = Color.FromArgb(255, 200, 255, 255)
        ElseIf offen = 6 Then
            MenuStrip1.BackColor = Color.FromArgb(255, 255, 200, 255)
        Else
            MenuStrip1.BackColor = Color.FromArgb(255, 230, 230, 230)
        End If
        ' Copies are stacked down the screen one window height plus 2 pixels apart; for example,
        ' with a height of 100, copy 3 goes to y = 102 × 2 = 204.
        Location = New Point(0, (Me.Height + 2) * (offen - 1))
        Width = Screen.PrimaryScreen.Bounds.Width
        offenshow.Text = offen
        ' laden must run before anything reads CB_lang, ChB_Updates or sprache, since those depend
        ' on the loaded options.
        optionen.laden()
        ' The language code is the part after the first hyphen in the combo text, so "Deutsch-de"
        ' gives "de"; a text without a hyphen has no second part here.
        optionen.lang = optionen.CB_lang.Text.Split("-")(1)
        optionen.Hide()
        ' The update dialog is modal, so the rest of the setup waits until it is closed.
        If optionen.ChB_Updates.Checked = True Then InternetUpdate.ShowDialog()

        v = "2.3.1"
        cyear = "2017"
        ' This "number| " prefix is the format the process scan in later copies parses to choose
        ' their own number.
        Me.Text = offen.ToString & "| " & optionen.sprache("name") & " V. " & v.ToString
        Label1.Text = optionen.sprache("name")
        Label2.Text = "Version " & v.ToString
        Label3.Text = "© " & cyear.ToString & " by Max Beispiel " & optionen.sprache("und") & " Jan Muster"
        Augen.Label1.Text = optionen.sprache("name")
        Augen.Label2.Text = "Version " & v.ToString
        Augen.Label3.Text = "© " & cyear.ToString & " by Max Beispiel " & optionen.sprache("und") & " Jan Muster"

        ' quellpfad, formpfad, savepfad and archivpfad end in a backslash so file names can be
        ' appended directly; zielpfad is only a folder name with no path.
        quellpfad = Application.StartupPath & "\"
        formpfad = Application.StartupPath & "\"
        zielpfad = "Beobachtung"
        savepfad = Application.StartupPath & "\Ablage\"
        archivpfad = Application.StartupPath & "\Archiv\"
        speicher.OpenFileDialog1.InitialDirectory = Application.StartupPath & "\Ablage\"

        ' Menu captions are set after lang, so they come out in the chosen language.
        TSMenu10.Text = optionen.sprache("laden") & "/" & optionen.sprache("speichern")
        TSMenu3.Text = optionen.sprache("veranst")
        TSMenu4.Text = optionen.sprache("beobachtung")
        TSMenu5.Text = optionen.sprache("auswertung")
        TSMenu6.Text = optionen.sprache("korrektur")
        TSMenu9.Text = optionen.sprache("export")
        EinstellungenToolStripMenuItem.Text = optionen.sprache("optionen")
        TSMenu1.Text = optionen.sprache("infos")
        TSMenu11.Text = optionen.sprache("copy-text")
        TSMenu12.Text = optionen.sprache("handbuch")
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMenu3.Click
        VEinstellungen.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMenu4.Click
        Beobachtung.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMenu5.Click
        Auswertung.Show()
    End Sub

    Private Sub TSMenu7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TSMenu9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMenu9.Click
        OOexport.Show()
    End Sub

    Private Sub TSMenu10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMenu10.Click
        speicher.Show()
    End Sub

    Private Sub TSMenu6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMenu6.Click
        Korrektur.Show()
    End Sub

    Private Sub AnsehenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnsehenToolStripMenuItem.Click
    End Sub

    Private Sub TSMenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMenu2.Click
        ' open is shown modally, unlike the other forms, so the menu is blocked until it closes.
        open.ShowDialog()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
    End Sub

    Private Sub TSMenu11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMenu11.Click
        Copyright.Show()
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        ' optionen was hidden during loading and is only shown again here, keeping the options
        ' that were already loaded.
        optionen.Show()

    End Sub

    Private Sub XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


End Class
