''' <summary>
''' Öffnen: opens a saved observation (.krs). Choosing, unpacking and loading the file is done by
''' speicher's own Laden path (Button2_Click, then laden); a cancelled file dialog loads nothing.
''' The window closes again as soon as that path returns.
''' </summary>
Public Class open

    Private Sub open_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = optionen.sprache("laden")
        speicher.Button2_Click(sender, e)
        Me.Close()
    End Sub
End Class
