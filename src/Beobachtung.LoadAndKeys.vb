' Makes the form hide instead of closing unless schliessen is True, so the instance and its state
' stay alive. Counters and the three referee combo boxes are filled once, guarded by start_Form5,
' while the display and control states are reset on every load. With KeyPreview on, Y or Z toggles
' the Stoppuhr timer and stamps start and stop times. crspos_aktK combines Aktion and KR_Wahl into
' one number.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cancelling the close and hiding keeps every field and control value of this instance for the
    ''' next Show.
    ''' </summary>
    Private Sub Form5_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If schliessen = False Then
            Me.Hide()
            e.Cancel = True
        End If
    End Sub
    Private Sub Beobachtung_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Key handling only happens while the stopwatch group is visible, which Form5_Load ties to
        ' optionen.ChB_Stopuhr.
        If GB_Stopuhr.Visible = True Then

            ' zeit_läuft, not Stoppuhr.Enabled, decides which way the toggle goes, so the block
            ' below must keep the two in step.
            If (e.KeyData = Keys.Y Or e.KeyData = Keys.Z) Then
                If Not zeit_läuft = True Then   'stoppt und startet die Stoppuhr für die Porion Zeiten. wenn nötig 
                    Stoppuhr.Enabled = True
                Else
                    Stoppuhr.Enabled = False
                End If
            End If

            ' This runs for every key while the group is visible, not only Y or Z; only Y or Z
            ' stamps testtime1 or testtime2 with the current seconds since midnight.
            If Stoppuhr.Enabled = True Then
                PB_Stopuhr.BackColor = Color.Green
                zeit_läuft = True
                If e.KeyData = Keys.Y Or e.KeyData = Keys.Z Then testtime1 = DateAndTime.Timer
            Else
                PB_Stopuhr.BackColor = Color.Red
                zeit_läuft = False
                ' The time stamps are seconds since midnight, so a run that passes midnight leaves
                ' testtime2 smaller than testtime1.
                If e.KeyData = Keys.Y Or e.KeyData = Keys.Z Then testtime2 = DateAndTime.Timer
            End If

        End If
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Lets the form's KeyDown see Y and Z before the focused control does, which the stopwatch
        ' handling needs.
        KeyPreview = True
        zeit_läuft = False
        If start_Form5 = False Then
            ' A value of zero or less in Kampf(0) marks the counters as unset. Indices 0 through
            ' 16 are then set to 1, so Kampf must hold at least 17 elements.
            If Kampf(0) <= 0 Then
                Kampf(0) = 1
                For i = 1 To 16
                    Kampf(i) = 1
                Next
                Aktion = 1 'Hilfsvariable um Aktionen zu zählen
                Aktion_alt = 1
            End If

            ' The settings are added in order A to H, and empty ones are skipped, so the three
            ' lists can hold fewer than eight names.
            If VEinstellungen.A <> "" Then
                CB_Beob_HKR.Items.Add(VEinstellungen.A)
                CB_Beob_AR_L.Items.Add(VEinstellungen.A)
                CB_Beob_AR_R.Items.Add(VEinstellungen.A)
            End If
            If VEinstellungen.B <> "" Then
                CB_Beob_HKR.Items.Add(VEinstellungen.B)
                CB_Beob_AR_L.Items.Add(VEinstellungen.B)
                CB_Beob_AR_R.Items.Add(VEinstellungen.B)
            End If
            If VEinstellungen.C <> "" Then
                CB_Beob_HKR.Items.Add(VEinstellungen.C)
                CB_Beob_AR_L.Items.Add(VEinstellungen.C)
                CB_Beob_AR_R.Items.Add(VEinstellungen.C)
            End If
            If VEinstellungen.D <> "" Then
                CB_Beob_HKR.Items.Add(VEinstellungen.D)
                CB_Beob_AR_L.Items.Add(VEinstellungen.D)
                CB_Beob_AR_R.Items.Add(VEinstellungen.D)
            End If
            If VEinstellungen.EE <> "" Then
                CB_Beob_HKR.Items.Add(VEinstellungen.EE)
                CB_Beob_AR_L.Items.Add(VEinstellungen.EE)
                CB_Beob_AR_R.Items.Add(VEinstellungen.EE)
            End If
            If VEinstellungen.F <> "" Then
                CB_Beob_HKR.Items.Add(VEinstellungen.F)
                CB_Beob_AR_L.Items.Add(VEinstellungen.F)
                CB_Beob_AR_R.Items.Add(VEinstellungen.F)
            End If
            If VEinstellungen.G <> "" Then
                CB_Beob_HKR.Items.Add(VEinstellungen.G)
                CB_Beob_AR_L.Items.Add(VEinstellungen.G)
                CB_Beob_AR_R.Items.Add(VEinstellungen.G)
            End If
            If VEinstellungen.H <> "" Then
                CB_Beob_HKR.Items.Add(VEinstellungen.H)
                CB_Beob_AR_L.Items.Add(VEinstellungen.H)
                CB_Beob_AR_R.Items.Add(VEinstellungen.H)
            End If

            ' Setting this flag stops a later load from adding the same names to the lists again.
            start_Form5 = True
        End If

        TB_SEK.Text = 0
        TB_MIN.Text = 0


        startansicht()
        TB_Vorschau.Text = ""
        ' With no referee chosen in any box, scoring, penalties and the OK and FALSCH buttons stay
        ' disabled.
        If CB_Beob_HKR.Text = "" And CB_Beob_AR_L.Text = "" And CB_Beob_AR_R.Text = "" Then
            B_nächstK.Visible = False
            GB_Wertung.Enabled = False
            GB_Strafen.Enabled = False
            GB_Form.Visible = False

            B_N.Enabled = False
            B_Mat.Enabled = False
            B_Handz.Enabled = False
            GB_Sonst.Enabled = False
            GB_Newaza.Enabled = False
            GB_Vor.Enabled = False

            B_OK_Beob.Enabled = False
            B_FALSCH_Beob.Enabled = False
        End If

        TB_Aktion.Text = ""

        GB_Stopuhr.Visible = optionen.ChB_Stopuhr.Checked

        getlang()
    End Sub
    Private Sub crspos_aktK_Bestimmung()
        ' For example, Aktion 3 and KR_Wahl 2 give 32. The result stays distinct per pair only
        ' while KR_Wahl is 0 to 9.
        crspos_aktK = Aktion * 10
        crspos_aktK = crspos_aktK + KR_Wahl
    End Sub
End Class
