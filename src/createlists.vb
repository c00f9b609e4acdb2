Public Class createlists
    ''' <summary>
    ''' Bietet die Kampfrichter des gewählten Niveaus aus der Kampfrichterliste (downloaded.php) an.
    ''' OK trägt die angehakten Namen der Reihe nach in die Felder ab KR A ein; Abbrechen ändert nichts.
    ''' </summary>
    Private Function Felder() As TextBox()
        Return New TextBox() {VEinstellungen.CB_KR_A_Ein, VEinstellungen.CB_KR_B_Ein, VEinstellungen.CB_KR_C_Ein, VEinstellungen.CB_KR_D_Ein, _
            VEinstellungen.CB_KR_E_Ein, VEinstellungen.CB_KR_F_Ein, VEinstellungen.CB_KR_G_Ein, VEinstellungen.CB_KR_H_Ein}
    End Function

    ' Das Standardformular bleibt nach ShowDialog erhalten; die Liste wird daher bei jedem Anzeigen neu gefüllt.
    Private Sub createlists_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        Me.Text = optionen.sprache("krs")
        L_Niveau.Text = optionen.sprache("niveau") & ": " & VEinstellungen.CB_VNiveau.Text
        B_OK.Text = optionen.sprache("ok")
        B_Abbrechen.Text = optionen.sprache("abbrechen")

        ' Bereits eingetragene Namen sind angehakt.
        Dim Namen As New List(Of String)
        For i As Integer = 0 To VEinstellungen.CB_AnzKR.Text - 1
            Namen.Add(Felder()(i).Text)
        Next
        Dim xmlDokument As New Xml.XmlDocument()
        xmlDokument.Load("downloaded.php")
        Dim Wurzel As Xml.XmlNode = xmlDokument.SelectSingleNode("krs")
        Dim Knoten As Xml.XmlNode
        CLB_KR.Items.Clear()
        For Each Knoten In Wurzel.ChildNodes
            If Knoten.Attributes.GetNamedItem("bereich").Value = VEinstellungen.CB_VNiveau.Text Then
                CLB_KR.Items.Add(Knoten.Attributes.GetNamedItem("name").Value, Namen.Contains(Knoten.Attributes.GetNamedItem("name").Value))
            End If
        Next
    End Sub

    ' Höchstens so viele Namen wie die gewählte Anzahl Kampfrichter.
    Private Sub CLB_KR_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles CLB_KR.ItemCheck
        If e.NewValue = CheckState.Checked And CLB_KR.CheckedItems.Count >= VEinstellungen.CB_AnzKR.Text Then e.NewValue = CheckState.Unchecked
    End Sub

    Private Sub B_OK_Click(sender As Object, e As EventArgs) Handles B_OK.Click
        For i As Integer = 0 To CLB_KR.CheckedItems.Count - 1
            Felder()(i).Text = CLB_KR.CheckedItems(i)
        Next
    End Sub
End Class
