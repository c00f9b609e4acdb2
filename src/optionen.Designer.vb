<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optionen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optionen))
        Me.ChB_Stopuhr = New System.Windows.Forms.CheckBox()
        Me.ChB_Augen = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ChB_blau = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ChB_noKoka = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CB_lang = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChB_Updates = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChB_ODS_Standard = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CB_Konf_Sprache = New System.Windows.Forms.ComboBox()
        Me.CB_Konf_Drucker = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Chb_NoYuko = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChB_Stopuhr
        '
        Me.ChB_Stopuhr.AutoSize = True
        Me.ChB_Stopuhr.Location = New System.Drawing.Point(6, 19)
        Me.ChB_Stopuhr.Name = "ChB_Stopuhr"
        Me.ChB_Stopuhr.Size = New System.Drawing.Size(165, 17)
        Me.ChB_Stopuhr.TabIndex = 18
        Me.ChB_Stopuhr.Text = "Kampfzeit manuell mitstoppen"
        Me.ChB_Stopuhr.UseVisualStyleBackColor = True
        '
        'ChB_Augen
        '
        Me.ChB_Augen.AutoSize = True
        Me.ChB_Augen.Checked = True
        Me.ChB_Augen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Augen.Location = New System.Drawing.Point(6, 42)
        Me.ChB_Augen.Name = "ChB_Augen"
        Me.ChB_Augen.Size = New System.Drawing.Size(103, 17)
        Me.ChB_Augen.TabIndex = 17
        Me.ChB_Augen.Text = "Augen anzeigen"
        Me.ChB_Augen.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChB_Stopuhr)
        Me.GroupBox1.Controls.Add(Me.ChB_Augen)
        Me.GroupBox1.Controls.Add(Me.ChB_blau)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 85)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Beobachtung"
        '
        'ChB_blau
        '
        Me.ChB_blau.AutoSize = True
        Me.ChB_blau.Location = New System.Drawing.Point(227, 19)
        Me.ChB_blau.Name = "ChB_blau"
        Me.ChB_blau.Size = New System.Drawing.Size(86, 17)
        Me.ChB_blau.TabIndex = 14
        Me.ChB_blau.Text = "blaue Judogi"
        Me.ChB_blau.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Chb_NoYuko)
        Me.GroupBox2.Controls.Add(Me.ChB_noKoka)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Location = New System.Drawing.Point(0, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(464, 72)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Regelwerk"
        '
        'ChB_noKoka
        '
        Me.ChB_noKoka.AutoSize = True
        Me.ChB_noKoka.Checked = True
        Me.ChB_noKoka.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_noKoka.Location = New System.Drawing.Point(7, 20)
        Me.ChB_noKoka.Name = "ChB_noKoka"
        Me.ChB_noKoka.Size = New System.Drawing.Size(78, 17)
        Me.ChB_noKoka.TabIndex = 0
        Me.ChB_noKoka.Text = "ohne Koka"
        Me.ChB_noKoka.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CB_lang)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ChB_Updates)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ChB_ODS_Standard)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Location = New System.Drawing.Point(0, 157)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(464, 131)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Programmeinstellungen"
        '
        'CB_lang
        '
        Me.CB_lang.Enabled = False
        Me.CB_lang.FormattingEnabled = True
        Me.CB_lang.Items.AddRange(New Object() {"deutsch-de", "english-en"})
        Me.CB_lang.Location = New System.Drawing.Point(75, 97)
        Me.CB_lang.Name = "CB_lang"
        Me.CB_lang.Size = New System.Drawing.Size(121, 21)
        Me.CB_lang.TabIndex = 8
        Me.CB_lang.Text = "deutsch-de"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Sprache: "
        '
        'ChB_Updates
        '
        Me.ChB_Updates.AutoSize = True
        Me.ChB_Updates.Checked = True
        Me.ChB_Updates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Updates.Location = New System.Drawing.Point(19, 66)
        Me.ChB_Updates.Name = "ChB_Updates"
        Me.ChB_Updates.Size = New System.Drawing.Size(150, 17)
        Me.ChB_Updates.TabIndex = 6
        Me.ChB_Updates.Text = "Internet Update beim Start"
        Me.ChB_Updates.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(38, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(416, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "(erfordert OpenOffice ab Version 1.1, Microsoft Office ab Version 2007 Service Pa" & _
    "ck 2)"
        '
        'ChB_ODS_Standard
        '
        Me.ChB_ODS_Standard.AutoSize = True
        Me.ChB_ODS_Standard.Location = New System.Drawing.Point(19, 19)
        Me.ChB_ODS_Standard.Name = "ChB_ODS_Standard"
        Me.ChB_ODS_Standard.Size = New System.Drawing.Size(220, 17)
        Me.ChB_ODS_Standard.TabIndex = 4
        Me.ChB_ODS_Standard.Text = "ODS -Datei in Standard-Programm öffnen"
        Me.ChB_ODS_Standard.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(183, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 23)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Speichern"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CB_Konf_Sprache
        '
        Me.CB_Konf_Sprache.FormattingEnabled = True
        Me.CB_Konf_Sprache.Location = New System.Drawing.Point(365, 19)
        Me.CB_Konf_Sprache.Name = "CB_Konf_Sprache"
        Me.CB_Konf_Sprache.Size = New System.Drawing.Size(76, 21)
        Me.CB_Konf_Sprache.TabIndex = 1
        Me.CB_Konf_Sprache.Visible = False
        '
        'CB_Konf_Drucker
        '
        Me.CB_Konf_Drucker.FormattingEnabled = True
        Me.CB_Konf_Drucker.Location = New System.Drawing.Point(7, 19)
        Me.CB_Konf_Drucker.Name = "CB_Konf_Drucker"
        Me.CB_Konf_Drucker.Size = New System.Drawing.Size(150, 21)
        Me.CB_Konf_Drucker.TabIndex = 0
        Me.CB_Konf_Drucker.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.CB_Konf_Sprache)
        Me.GroupBox4.Controls.Add(Me.CB_Konf_Drucker)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 294)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(458, 55)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Hardware-Konfiguration"
        '
        'Chb_NoYuko
        '
        Me.Chb_NoYuko.AutoSize = True
        Me.Chb_NoYuko.Checked = True
        Me.Chb_NoYuko.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chb_NoYuko.Location = New System.Drawing.Point(7, 43)
        Me.Chb_NoYuko.Name = "Chb_NoYuko"
        Me.Chb_NoYuko.Size = New System.Drawing.Size(243, 17)
        Me.Chb_NoYuko.TabIndex = 0
        Me.Chb_NoYuko.Text = "Nur Ippon und Waza-Ari (Stand Februar 2017)"
        Me.Chb_NoYuko.UseVisualStyleBackColor = True
        '
        'optionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 346)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "optionen"
        Me.Text = "Einstellungen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ChB_Stopuhr As CheckBox
    Friend WithEvents ChB_Augen As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ChB_noKoka As CheckBox
    Friend WithEvents ChB_blau As CheckBox
    Friend WithEvents CB_Konf_Sprache As ComboBox
    Friend WithEvents CB_Konf_Drucker As ComboBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ChB_ODS_Standard As CheckBox
    Friend WithEvents ChB_Updates As CheckBox
    Friend WithEvents CB_lang As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Chb_NoYuko As CheckBox
End Class
