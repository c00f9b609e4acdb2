''' <summary>
''' Lets the user correct the referee pairing picked on the Beobachtung form. The Paarung button
''' fills three pickers from VEinstellungen and takes back the fight counts credited to the current
''' pairing. OK writes the picks back, reruns positionsbestimmung and credits the counts again. The
''' abgezogen flag links these steps, so closing without OK restores the counts.
''' </summary>
Public Class Korrektur
    ''' <summary>
    ''' True while the current pairing's counts are taken back and not yet credited again; it stops
    ''' a second Paarung click from subtracting twice.
    ''' </summary>
    Private abgezogen As Boolean = False

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GB_Korr_KR.Visible = False
        Me.Text = Form1.offen.ToString & "| Korrektur"
        
    End Sub


    Private Sub B_Korr_KR_Paarung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Korr_KR_Paarung.Click
        GB_Korr_KR.Visible = True
        CB_Korr_KR_HKR.Items.Clear()
        CB_Korr_KR_AR_L.Items.Clear()
        CB_Korr_KR_AR_R.Items.Clear()


        ' Only non-empty names A to G are offered, in that order, and all three lists get the same
        ' entries.
        If VEinstellungen.A <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.A)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.A)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.A)
        End If
        If VEinstellungen.B <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.B)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.B)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.B)
        End If
        If VEinstellungen.C <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.C)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.C)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.C)
        End If
        If VEinstellungen.D <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.D)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.D)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.D)
        End If
        If VEinstellungen.EE <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.EE)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.EE)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.EE)
        End If
        If VEinstellungen.F <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.F)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.F)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.F)
        End If

        If VEinstellungen.G <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.G)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.G)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.G)
        End If

        ' Preselect the pairing now shown on Beobachtung, so pressing OK without changes keeps it.
        CB_Korr_KR_HKR.Text = Beobachtung.CB_Beob_HKR.Text
        CB_Korr_KR_AR_L.Text = Beobachtung.CB_Beob_AR_L.Text
        CB_Korr_KR_AR_R.Text = Beobachtung.CB_Beob_AR_R.Text
        'aktuelle Position nullt um Addition zu vermeiden, dass als Kampf verrechnet wird
        If Not abgezogen Then
            ' Example: Kampf(HKR) at 5 becomes 4 here and returns to 5 on OK or close. If two
            ' roles share one index, that entry drops by two and is later restored by two.
            Beobachtung.Kampf(Beobachtung.HKR) -= 1
            Beobachtung.Kampf(Beobachtung.ARR) -= 1
            Beobachtung.Kampf(Beobachtung.ARL) -= 1
            abgezogen = True
        End If
    End Sub

    Private Sub B_Korr_KR_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Korr_KR_OK.Click
        Beobachtung.CB_Beob_HKR.Text = CB_Korr_KR_HKR.Text
        Beobachtung.CB_Beob_AR_L.Text = CB_Korr_KR_AR_L.Text
        Beobachtung.CB_Beob_AR_R.Text = CB_Korr_KR_AR_R.Text
        'folgend- pos wird zur aktuellen position verrechnet auch die bestimmung der akt. pos wird wiederholt
        Beobachtung.positionsbestimmung()
        ' These use the indexes as they stand after positionsbestimmung, so the counts land on the
        ' corrected pairing.
        Beobachtung.Kampf(Beobachtung.HKR) += 1
        Beobachtung.Kampf(Beobachtung.ARR) += 1
        Beobachtung.Kampf(Beobachtung.ARL) += 1
        GB_Korr_KR.Visible = False
        ' Cleared before Close so the FormClosing handler does not add the counts a second time.
        abgezogen = False
        Me.Close()
    End Sub

    Private Sub Korrektur_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing without OK after a Paarung click gives back the subtracted counts unchanged.
        If abgezogen Then
            Beobachtung.Kampf(Beobachtung.HKR) += 1
            Beobachtung.Kampf(Beobachtung.ARR) += 1
            Beobachtung.Kampf(Beobachtung.ARL) += 1
            abgezogen = False
        End If
    End Sub

 
End Class
