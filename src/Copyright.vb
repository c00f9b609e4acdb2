''' <summary>
''' Copyright und Nutzungsbestimmungen: the program's name, version and copyright line exactly as
''' Form1 shows them (Label1 to Label3, built from Form1.v and Form1.cyear), and the terms of use.
''' </summary>
Public Class Copyright

    Private Sub Copyright_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = optionen.sprache("copy-text")
        Label1.Text = Form1.Label1.Text
        Label2.Text = Form1.Label2.Text
        Label3.Text = Form1.Label3.Text
        TB_Nutzung.Text = optionen.sprache("nutzung")
        B_OK.Text = optionen.sprache("ok")
    End Sub

    Private Sub B_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK.Click
        Me.Close()
    End Sub
End Class
