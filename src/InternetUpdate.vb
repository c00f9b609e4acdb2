' Downloads an XML document from a fixed web address and saves it locally once the user confirms;
' captions come from optionen.sprache, and every outcome shows a message and closes the form.
Imports System.Xml

Public Class InternetUpdate

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both buttons stay disabled because each path afterwards closes the form.
        Button1.Enabled = False
        Button2.Enabled = False
        Dim xDoc As XmlDocument = New XmlDocument()
        ' A null resolver stops external DTDs or entities inside the fetched document from being
        ' resolved.
        xDoc.XmlResolver = Nothing
        Try
            xDoc.Load("http://judge-lists.example/krgd.php?h=YOUR_ACCESS_KEY")
            ' This relative path puts the file in the current working directory.
            xDoc.Save("downloaded.php")
            MessageBox.Show(optionen.sprache("i-up-fin"), optionen.sprache("fertig"), MessageBoxButtons.OK, _
       MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(optionen.sprache("no-connection"), optionen.sprache("fehler"), MessageBoxButtons.OK, _
       MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Me.Close()
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub InternetUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = optionen.sprache("i-up")
        Label1.Text = optionen.sprache("i-up-text")
        Button1.Text = optionen.sprache("ja")
        Button2.Text = optionen.sprache("nein")
    End Sub
End Class
