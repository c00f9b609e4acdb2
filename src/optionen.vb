' Options form that keeps its checkboxes and language choice as attributes of the root settings
' element in settings.xml. laden fills the controls from the file and speichern writes them back,
' on button click and whenever the form is closed. Closing only hides the form unless schliessen
' is True, so the same instance and its state are reused. Some checkbox handlers push their value
' straight into other forms, and sprache looks up UI text in sprachen.lng for the language named
' by the lang field.
Imports System.Xml

Public Class optionen
    Public schliessen As Boolean = False
    Public lang As String

    ''' <summary>
    ''' Cancelling the close keeps this instance alive for reuse, and every close the user triggers
    ''' also saves.
    ''' </summary>
    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If schliessen = False Then
            Me.Hide()
            e.Cancel = True
            speichern()
        End If
    End Sub

    Private Sub optionen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        laden()

    End Sub

    Sub laden()
        Dim Xmlfile As New XmlDocument
        Xmlfile.Load("settings.xml")
        Dim Sub1 As XmlNode = Xmlfile.SelectSingleNode("settings")

        ' Attribute strings such as "True" convert implicitly to Boolean; a missing attribute
        ' makes GetNamedItem return Nothing and the access throws.
        ChB_Stopuhr.Checked = Sub1.Attributes.GetNamedItem("kz").Value
        ChB_Augen.Checked = Sub1.Attributes.GetNamedItem("eye").Value
        ChB_blau.Checked = Sub1.Attributes.GetNamedItem("blue").Value
        ChB_noKoka.Checked = Sub1.Attributes.GetNamedItem("nKoka").Value
        ' nYuko may be absent from the file, so it falls back to unchecked.
        Try
            Dim myYuko As String = Sub1.Attributes.GetNamedItem("nYuko").Value
            Chb_NoYuko.Checked = myYuko
        Catch
            Chb_NoYuko.Checked = False
        End Try

        ChB_ODS_Standard.Checked = Sub1.Attributes.GetNamedItem("sODS").Value
        ChB_Updates.Checked = Sub1.Attributes.GetNamedItem("iUpdate").Value


        CB_lang.Text = Sub1.Attributes.GetNamedItem("lang").Value
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        speichern()
        MessageBox.Show("Einstellungen gespeichert.", "Fertig", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        ' Reloading brings the controls back in line with what speichern actually wrote, then
        ' sprachen refreshes the title.
        laden()
        sprachen()
    End Sub

    Sub speichern()
        Dim Xmlfile As New XmlDocument
        Dim Sub1 As XmlNode
        Dim h As Boolean = False

        Xmlfile.Load("settings.xml")
        Sub1 = Xmlfile.SelectSingleNode("settings")
        Sub1.Attributes.GetNamedItem("kz").Value = ChB_Stopuhr.Checked
        Sub1.Attributes.GetNamedItem("eye").Value = ChB_Augen.Checked
        Sub1.Attributes.GetNamedItem("blue").Value = ChB_blau.Checked
        Sub1.Attributes.GetNamedItem("nKoka").Value = ChB_noKoka.Checked
        ' When nYuko is absent, setting Value on Nothing throws, so the catch creates the
        ' attribute and sets it.
        Try
            Sub1.Attributes.GetNamedItem("nYuko").Value = Chb_NoYuko.Checked
        Catch
            Dim Attr1 As XmlAttribute
            Attr1 = Xmlfile.CreateAttribute("nYuko")
            Sub1.Attributes.Append(Attr1)

            Sub1.Attributes.GetNamedItem("nYuko").Value = Chb_NoYuko.Checked
        End Try

        Sub1.Attributes.GetNamedItem("sODS").Value = ChB_ODS_Standard.Checked
        Sub1.Attributes.GetNamedItem("iUpdate").Value = ChB_Updates.Checked

        ' A new language is stored only after the user confirms; on Cancel the combo box goes back
        ' to the stored value.
        If Sub1.Attributes.GetNamedItem("lang").Value <> CB_lang.Text Then
            If MessageBox.Show(sprache("restart-need"), "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.OK Then
                Sub1.Attributes.GetNamedItem("lang").Value = CB_lang.Text
                h = True
            Else
                CB_lang.Text = Sub1.Attributes.GetNamedItem("lang").Value
            End If
        End If

        ' Saving happens before the restart so the next run reads the new language.
        Xmlfile.Save("settings.xml")

        If h = True Then
            Form1.schliessen = True
            Form1.Close()
            Application.Restart()
        End If
    End Sub

    Private Sub ChB_Augen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Augen.CheckedChanged
        Beobachtung.PB_Beob_Augen.Visible = ChB_Augen.Checked
    End Sub

    Private Sub ChB_Stopuhr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Stopuhr.CheckedChanged
        VEinstellungen.Stopuhr = ChB_Stopuhr.Checked
        Beobachtung.GB_Stopuhr.Visible = ChB_Stopuhr.Checked
    End Sub

    Private Sub ChB_blau_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_blau.CheckedChanged
        VEinstellungen.blau = ChB_blau.Checked
    End Sub

    Function sprache(key As String) As String
        Dim Xmlfile As New XmlDocument
        Dim Sub1 As XmlNode

        Xmlfile.Load("sprachen.lng")
        Sub1 = Xmlfile.SelectSingleNode("lang")
        ' Finds the child element named by key under the lang root and returns its attribute named
        ' by the lang field; an unknown key or an unset lang throws.
        Return Sub1.SelectSingleNode(key).Attributes.GetNamedItem(lang).Value
    End Function

    Sub sprachen()
        Me.Text = sprache("optionen")
    End Sub

    Private Sub Chb_NoYuko_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_NoYuko.CheckedChanged
        ' Checking No-Yuko forces No-Koka on and locks it; unchecking only unlocks No-Koka and
        ' leaves it checked.
        If Chb_NoYuko.Checked = True Then
            ChB_noKoka.Checked = True
            ChB_noKoka.Enabled = False
        Else
            ChB_noKoka.Enabled = True
        End If
    End Sub

End Class
