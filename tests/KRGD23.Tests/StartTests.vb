''' <summary>
''' These tests drive the application's default form instances through MyProject.Forms. They show
''' Form1 and check its title and menu texts, and they confirm that answering a closing prompt with
''' "No" keeps the form open. They also flip the blue option, save it to settings.xml and load it
''' back. Answer starts a polling timer before the step that opens a modal message box, because that
''' step blocks until the box is dismissed.
''' </summary>
Public Class StartTests
    ' Answers the next message box that opens with the button whose text is given.
    Friend Shared Sub Answer(buttonText As String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   For Each b In f.Controls.OfType(Of Button)()
                                       ' Removing "&" lets a mnemonic label such as "&No" match
                                       ' "No". The timer stops before the click so that it cannot
                                       ' click again while the box closes, and Return leaves only
                                       ' this tick handler.
                                       If b.Text.Replace("&", "") = buttonText Then t.Stop() : b.PerformClick() : Return
                                   Next
                               Next
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub Form1StartsWithTitleAndTexts()
        Dim f = MyProject.Forms.Form1
        f.Show()
        Assert.StartsWith("1| Kampfrichterbeobachtung V. 2.3.1", f.Text)
        Assert.Equal("Turnier", f.TSMenu3.Text)
        Assert.Equal("Einstellungen", f.EinstellungenToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub ClosingWithNoKeepsForm1Open()
        Dim f = MyProject.Forms.Form1
        f.Show()
        ' Answer runs before Close because the closing prompt appears inside Close and blocks it.
        ' The timer ticks from the prompt's own message loop.
        Answer("No")
        f.Close()
        Assert.True(f.Visible)
        Assert.False(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub OptionsAreSavedAndReadBack()
        Dim o = MyProject.Forms.optionen
        o.laden()
        Dim before = o.ChB_blau.Checked
        Try
            o.ChB_blau.Checked = Not before
            o.speichern()
            ' Boolean.ToString yields "True" or "False", so the saved file must contain an
            ' attribute such as blue="True".
            Assert.Contains("blue=""" & (Not before).ToString & """", File.ReadAllText("settings.xml"))
            o.ChB_blau.Checked = before
            o.laden()
            Assert.Equal(Not before, o.ChB_blau.Checked)
        Finally
            ' The Finally block restores and saves the original value, so settings.xml ends as it
            ' began even when an assertion fails.
            o.ChB_blau.Checked = before
            o.speichern()
        End Try
    End Sub
End Class
