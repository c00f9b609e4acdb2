<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PB_Ein4 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein3 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein2 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TSMenu10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnsehenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FüllenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÄndernlöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMenu12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.offenshow = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PB_Ein4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PB_Ein4
        '
        Me.PB_Ein4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB_Ein4.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ein4.Image = My.Resources.Resources.hjv
        Me.PB_Ein4.Location = New System.Drawing.Point(1167, -53)
        Me.PB_Ein4.Name = "PB_Ein4"
        Me.PB_Ein4.Size = New System.Drawing.Size(80, 80)
        Me.PB_Ein4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein4.TabIndex = 10
        Me.PB_Ein4.TabStop = False
        '
        'PB_Ein3
        '
        Me.PB_Ein3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB_Ein3.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ein3.Image = My.Resources.Resources.rh
        Me.PB_Ein3.Location = New System.Drawing.Point(1081, -53)
        Me.PB_Ein3.Name = "PB_Ein3"
        Me.PB_Ein3.Size = New System.Drawing.Size(80, 80)
        Me.PB_Ein3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein3.TabIndex = 9
        Me.PB_Ein3.TabStop = False
        '
        'PB_Ein2
        '
        Me.PB_Ein2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PB_Ein2.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ein2.Image = My.Resources.Resources.pf
        Me.PB_Ein2.Location = New System.Drawing.Point(109, -53)
        Me.PB_Ein2.Name = "PB_Ein2"
        Me.PB_Ein2.Size = New System.Drawing.Size(90, 80)
        Me.PB_Ein2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein2.TabIndex = 8
        Me.PB_Ein2.TabStop = False
        '
        'PB_Ein1
        '
        Me.PB_Ein1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PB_Ein1.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ein1.Image = My.Resources.Resources.saar1
        Me.PB_Ein1.InitialImage = CType(resources.GetObject("PB_Ein1.InitialImage"), System.Drawing.Image)
        Me.PB_Ein1.Location = New System.Drawing.Point(11, -53)
        Me.PB_Ein1.Name = "PB_Ein1"
        Me.PB_Ein1.Size = New System.Drawing.Size(92, 80)
        Me.PB_Ein1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein1.TabIndex = 7
        Me.PB_Ein1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(326, 155)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 24)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "KR-Beobachtungsprogramm KRGD"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(392, 179)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Version 2.0"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(362, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(246, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Copyright by Max Beispiel und Jan Muster 2010"
        '
        'TSMenu10
        '
        Me.TSMenu10.Image = My.Resources.Resources.save_32
        Me.TSMenu10.Name = "TSMenu10"
        Me.TSMenu10.Size = New System.Drawing.Size(124, 25)
        Me.TSMenu10.Text = "Laden/Speichern"
        '
        'TSMenu3
        '
        Me.TSMenu3.Image = My.Resources.Resources.label_32
        Me.TSMenu3.Name = "TSMenu3"
        Me.TSMenu3.Size = New System.Drawing.Size(73, 25)
        Me.TSMenu3.Text = "Turnier"
        '
        'TSMenu4
        '
        Me.TSMenu4.Enabled = False
        Me.TSMenu4.Image = My.Resources.Resources.user_32
        Me.TSMenu4.Name = "TSMenu4"
        Me.TSMenu4.Size = New System.Drawing.Size(106, 25)
        Me.TSMenu4.Text = "Beobachtung"
        '
        'TSMenu5
        '
        Me.TSMenu5.Enabled = False
        Me.TSMenu5.Image = My.Resources.Resources.diagram_32
        Me.TSMenu5.Name = "TSMenu5"
        Me.TSMenu5.Size = New System.Drawing.Size(99, 25)
        Me.TSMenu5.Text = "Auswertung"
        '
        'TSMenu6
        '
        Me.TSMenu6.Enabled = False
        Me.TSMenu6.Image = My.Resources.Resources.pencil_32
        Me.TSMenu6.Name = "TSMenu6"
        Me.TSMenu6.Size = New System.Drawing.Size(84, 25)
        Me.TSMenu6.Text = "Korrektur"
        Me.TSMenu6.Visible = False
        '
        'TSMenu2
        '
        Me.TSMenu2.Image = My.Resources.Resources.down_32
        Me.TSMenu2.Name = "TSMenu2"
        Me.TSMenu2.Size = New System.Drawing.Size(72, 25)
        Me.TSMenu2.Text = "Öffnen"
        '
        'TSMenu9
        '
        Me.TSMenu9.Enabled = False
        Me.TSMenu9.Image = My.Resources.Resources.up_32
        Me.TSMenu9.Name = "TSMenu9"
        Me.TSMenu9.Size = New System.Drawing.Size(68, 25)
        Me.TSMenu9.Text = "Export"
        '
        'TSMenu8
        '
        Me.TSMenu8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnsehenToolStripMenuItem, Me.FüllenToolStripMenuItem, Me.ÄndernlöschenToolStripMenuItem})
        Me.TSMenu8.Enabled = False
        Me.TSMenu8.Image = My.Resources.Resources.document_32
        Me.TSMenu8.Name = "TSMenu8"
        Me.TSMenu8.Size = New System.Drawing.Size(92, 25)
        Me.TSMenu8.Text = "Datenbank"
        Me.TSMenu8.Visible = False
        '
        'AnsehenToolStripMenuItem
        '
        Me.AnsehenToolStripMenuItem.Name = "AnsehenToolStripMenuItem"
        Me.AnsehenToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.AnsehenToolStripMenuItem.Text = "Kampfrichter-Tabelle"
        '
        'FüllenToolStripMenuItem
        '
        Me.FüllenToolStripMenuItem.Name = "FüllenToolStripMenuItem"
        Me.FüllenToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.FüllenToolStripMenuItem.Text = "Veranstaltungs-Tabelle"
        '
        'ÄndernlöschenToolStripMenuItem
        '
        Me.ÄndernlöschenToolStripMenuItem.Name = "ÄndernlöschenToolStripMenuItem"
        Me.ÄndernlöschenToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ÄndernlöschenToolStripMenuItem.Text = "Bewertungs-Tabelle"
        '
        'TSMenu1
        '
        Me.TSMenu1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMenu11, Me.TSMenu12})
        Me.TSMenu1.Image = My.Resources.Resources.help_32
        Me.TSMenu1.Name = "TSMenu1"
        Me.TSMenu1.Size = New System.Drawing.Size(173, 25)
        Me.TSMenu1.Text = "Programm-Informationen"
        '
        'TSMenu11
        '
        Me.TSMenu11.Image = My.Resources.Resources.info_32
        Me.TSMenu11.Name = "TSMenu11"
        Me.TSMenu11.Size = New System.Drawing.Size(286, 22)
        Me.TSMenu11.Text = "Copyright und Nutzungsbestimmungen"
        '
        'TSMenu12
        '
        Me.TSMenu12.Enabled = False
        Me.TSMenu12.Name = "TSMenu12"
        Me.TSMenu12.Size = New System.Drawing.Size(286, 22)
        Me.TSMenu12.Text = "Benutzerhandbuch"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.offenshow, Me.TSMenu10, Me.TSMenu3, Me.TSMenu4, Me.TSMenu5, Me.TSMenu6, Me.TSMenu2, Me.TSMenu9, Me.TSMenu8, Me.EinstellungenToolStripMenuItem, Me.TSMenu1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1259, 29)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'offenshow
        '
        Me.offenshow.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.offenshow.Name = "offenshow"
        Me.offenshow.Size = New System.Drawing.Size(31, 25)
        Me.offenshow.Text = "1"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Image = My.Resources.Resources.gear_32
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(106, 25)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.BackgroundImage = My.Resources.Resources.logo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(1259, 29)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PB_Ein3)
        Me.Controls.Add(Me.PB_Ein4)
        Me.Controls.Add(Me.PB_Ein2)
        Me.Controls.Add(Me.PB_Ein1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 10)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "KR-Beobachtungsprogramm Guckst Du  v2.1"
        CType(Me.PB_Ein4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PB_Ein4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TSMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnsehenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FüllenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÄndernlöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMenu12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents offenshow As System.Windows.Forms.ToolStripMenuItem

End Class
