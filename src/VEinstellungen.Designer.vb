<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VEinstellungen
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VEinstellungen))
        Me.GB_V = New System.Windows.Forms.GroupBox()
        Me.ChB_blau = New System.Windows.Forms.CheckBox()
        Me.ChB_Koka = New System.Windows.Forms.CheckBox()
        Me.L_VT = New System.Windows.Forms.Label()
        Me.ChB_VT = New System.Windows.Forms.CheckBox()
        Me.DTP_Veran = New System.Windows.Forms.DateTimePicker()
        Me.B_OK_V = New System.Windows.Forms.Button()
        Me.L_VOrt = New System.Windows.Forms.Label()
        Me.L_VNiveau = New System.Windows.Forms.Label()
        Me.L_VKlasse = New System.Windows.Forms.Label()
        Me.L_VArt = New System.Windows.Forms.Label()
        Me.CB_VOrt = New System.Windows.Forms.TextBox()
        Me.CB_VNiveau = New System.Windows.Forms.ComboBox()
        Me.CB_VKlasse = New System.Windows.Forms.ComboBox()
        Me.CB_VArt = New System.Windows.Forms.ComboBox()
        Me.L_DAT = New System.Windows.Forms.Label()
        Me.TB_VID = New System.Windows.Forms.TextBox()
        Me.L_VID = New System.Windows.Forms.Label()
        Me.GB_KR = New System.Windows.Forms.GroupBox()
        Me.CB_KR_H_Ein = New System.Windows.Forms.TextBox()
        Me.CB_KR_G_Ein = New System.Windows.Forms.TextBox()
        Me.CB_KR_F_Ein = New System.Windows.Forms.TextBox()
        Me.CB_KR_E_Ein = New System.Windows.Forms.TextBox()
        Me.CB_KR_D_Ein = New System.Windows.Forms.TextBox()
        Me.CB_KR_C_Ein = New System.Windows.Forms.TextBox()
        Me.CB_KR_B_Ein = New System.Windows.Forms.TextBox()
        Me.CB_KR_A_Ein = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.L_alleKR = New System.Windows.Forms.Label()
        Me.ChB_alleKR = New System.Windows.Forms.CheckBox()
        Me.L_copyright2 = New System.Windows.Forms.Label()
        Me.B_OK_KR = New System.Windows.Forms.Button()
        Me.L_KR_H_Ein = New System.Windows.Forms.Label()
        Me.L_KR_G_Ein = New System.Windows.Forms.Label()
        Me.L_KR_F_Ein = New System.Windows.Forms.Label()
        Me.L_KR_E_Ein = New System.Windows.Forms.Label()
        Me.L_KR_D_Ein = New System.Windows.Forms.Label()
        Me.L_KR_C_Ein = New System.Windows.Forms.Label()
        Me.L_KR_B_Ein = New System.Windows.Forms.Label()
        Me.L_KR_A_Ein = New System.Windows.Forms.Label()
        Me.L_AnzKR = New System.Windows.Forms.Label()
        Me.CB_AnzKR = New System.Windows.Forms.ComboBox()
        Me.CB_MatteNr = New System.Windows.Forms.ComboBox()
        Me.L_MatteNr = New System.Windows.Forms.Label()
        Me.GB_B = New System.Windows.Forms.GroupBox()
        Me.CB_Beob = New System.Windows.Forms.TextBox()
        Me.ChB_Video = New System.Windows.Forms.CheckBox()
        Me.B_OK_Ein = New System.Windows.Forms.Button()
        Me.B_ÄND_Ein = New System.Windows.Forms.Button()
        Me.B_HILFE_Ein = New System.Windows.Forms.Button()
        Me.D_Hilfe_Ein = New System.Windows.Forms.FontDialog()
        Me.PB_Ein4 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein3 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein2 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein1 = New System.Windows.Forms.PictureBox()
        Me.GB_V.SuspendLayout()
        Me.GB_KR.SuspendLayout()
        Me.GB_B.SuspendLayout()
        CType(Me.PB_Ein4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GB_V
        '
        Me.GB_V.Controls.Add(Me.ChB_blau)
        Me.GB_V.Controls.Add(Me.ChB_Koka)
        Me.GB_V.Controls.Add(Me.L_VT)
        Me.GB_V.Controls.Add(Me.ChB_VT)
        Me.GB_V.Controls.Add(Me.DTP_Veran)
        Me.GB_V.Controls.Add(Me.B_OK_V)
        Me.GB_V.Controls.Add(Me.L_VOrt)
        Me.GB_V.Controls.Add(Me.L_VNiveau)
        Me.GB_V.Controls.Add(Me.L_VKlasse)
        Me.GB_V.Controls.Add(Me.L_VArt)
        Me.GB_V.Controls.Add(Me.CB_VOrt)
        Me.GB_V.Controls.Add(Me.CB_VNiveau)
        Me.GB_V.Controls.Add(Me.CB_VKlasse)
        Me.GB_V.Controls.Add(Me.CB_VArt)
        Me.GB_V.Controls.Add(Me.L_DAT)
        Me.GB_V.Controls.Add(Me.TB_VID)
        Me.GB_V.Controls.Add(Me.L_VID)
        Me.GB_V.Location = New System.Drawing.Point(10, 10)
        Me.GB_V.Name = "GB_V"
        Me.GB_V.Size = New System.Drawing.Size(532, 116)
        Me.GB_V.TabIndex = 0
        Me.GB_V.TabStop = False
        Me.GB_V.Text = "Veranstaltung"
        '
        'ChB_blau
        '
        Me.ChB_blau.AutoSize = True
        Me.ChB_blau.Location = New System.Drawing.Point(349, 19)
        Me.ChB_blau.Name = "ChB_blau"
        Me.ChB_blau.Size = New System.Drawing.Size(86, 17)
        Me.ChB_blau.TabIndex = 21
        Me.ChB_blau.Text = "blaue Judogi"
        Me.ChB_blau.UseVisualStyleBackColor = True
        '
        'ChB_Koka
        '
        Me.ChB_Koka.AutoSize = True
        Me.ChB_Koka.Location = New System.Drawing.Point(266, 19)
        Me.ChB_Koka.Name = "ChB_Koka"
        Me.ChB_Koka.Size = New System.Drawing.Size(78, 17)
        Me.ChB_Koka.TabIndex = 20
        Me.ChB_Koka.Text = "ohne Koka"
        Me.ChB_Koka.UseVisualStyleBackColor = True
        '
        'L_VT
        '
        Me.L_VT.AutoSize = True
        Me.L_VT.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_VT.Location = New System.Drawing.Point(4, 75)
        Me.L_VT.Name = "L_VT"
        Me.L_VT.Size = New System.Drawing.Size(33, 12)
        Me.L_VT.TabIndex = 19
        Me.L_VT.Text = "Turnier"
        '
        'ChB_VT
        '
        Me.ChB_VT.AutoSize = True
        Me.ChB_VT.Location = New System.Drawing.Point(15, 90)
        Me.ChB_VT.Name = "ChB_VT"
        Me.ChB_VT.Size = New System.Drawing.Size(15, 14)
        Me.ChB_VT.TabIndex = 18
        Me.ChB_VT.UseVisualStyleBackColor = True
        '
        'DTP_Veran
        '
        Me.DTP_Veran.Location = New System.Drawing.Point(60, 19)
        Me.DTP_Veran.Name = "DTP_Veran"
        Me.DTP_Veran.Size = New System.Drawing.Size(200, 20)
        Me.DTP_Veran.TabIndex = 13
        '
        'B_OK_V
        '
        Me.B_OK_V.Location = New System.Drawing.Point(477, 33)
        Me.B_OK_V.Name = "B_OK_V"
        Me.B_OK_V.Size = New System.Drawing.Size(42, 23)
        Me.B_OK_V.TabIndex = 12
        Me.B_OK_V.Text = "OK"
        Me.B_OK_V.UseVisualStyleBackColor = True
        '
        'L_VOrt
        '
        Me.L_VOrt.AutoSize = True
        Me.L_VOrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_VOrt.Location = New System.Drawing.Point(387, 72)
        Me.L_VOrt.Name = "L_VOrt"
        Me.L_VOrt.Size = New System.Drawing.Size(18, 12)
        Me.L_VOrt.TabIndex = 11
        Me.L_VOrt.Text = "Ort"
        '
        'L_VNiveau
        '
        Me.L_VNiveau.AutoSize = True
        Me.L_VNiveau.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_VNiveau.Location = New System.Drawing.Point(13, 44)
        Me.L_VNiveau.Name = "L_VNiveau"
        Me.L_VNiveau.Size = New System.Drawing.Size(35, 12)
        Me.L_VNiveau.TabIndex = 10
        Me.L_VNiveau.Text = "Niveau"
        '
        'L_VKlasse
        '
        Me.L_VKlasse.AutoSize = True
        Me.L_VKlasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_VKlasse.Location = New System.Drawing.Point(264, 72)
        Me.L_VKlasse.Name = "L_VKlasse"
        Me.L_VKlasse.Size = New System.Drawing.Size(57, 12)
        Me.L_VKlasse.TabIndex = 9
        Me.L_VKlasse.Text = "Altersklasse"
        '
        'L_VArt
        '
        Me.L_VArt.AutoSize = True
        Me.L_VArt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_VArt.Location = New System.Drawing.Point(58, 72)
        Me.L_VArt.Name = "L_VArt"
        Me.L_VArt.Size = New System.Drawing.Size(98, 12)
        Me.L_VArt.TabIndex = 8
        Me.L_VArt.Text = "Meisterschaft / Turnier"
        '
        'CB_VOrt
        '
        Me.CB_VOrt.Location = New System.Drawing.Point(349, 87)
        Me.CB_VOrt.Name = "CB_VOrt"
        Me.CB_VOrt.Size = New System.Drawing.Size(170, 20)
        Me.CB_VOrt.TabIndex = 7
        Me.CB_VOrt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_VNiveau
        '
        Me.CB_VNiveau.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_VNiveau.FormattingEnabled = True
        Me.CB_VNiveau.Location = New System.Drawing.Point(60, 42)
        Me.CB_VNiveau.Name = "CB_VNiveau"
        Me.CB_VNiveau.Size = New System.Drawing.Size(200, 21)
        Me.CB_VNiveau.TabIndex = 6
        '
        'CB_VKlasse
        '
        Me.CB_VKlasse.FormattingEnabled = True
        Me.CB_VKlasse.Location = New System.Drawing.Point(249, 87)
        Me.CB_VKlasse.Name = "CB_VKlasse"
        Me.CB_VKlasse.Size = New System.Drawing.Size(95, 21)
        Me.CB_VKlasse.TabIndex = 5
        '
        'CB_VArt
        '
        Me.CB_VArt.FormattingEnabled = True
        Me.CB_VArt.Location = New System.Drawing.Point(43, 87)
        Me.CB_VArt.Name = "CB_VArt"
        Me.CB_VArt.Size = New System.Drawing.Size(202, 21)
        Me.CB_VArt.TabIndex = 4
        '
        'L_DAT
        '
        Me.L_DAT.AutoSize = True
        Me.L_DAT.Location = New System.Drawing.Point(18, 25)
        Me.L_DAT.Name = "L_DAT"
        Me.L_DAT.Size = New System.Drawing.Size(38, 13)
        Me.L_DAT.TabIndex = 2
        Me.L_DAT.Text = "Datum"
        '
        'TB_VID
        '
        Me.TB_VID.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TB_VID.Enabled = False
        Me.TB_VID.Location = New System.Drawing.Point(140, 10)
        Me.TB_VID.Name = "TB_VID"
        Me.TB_VID.Size = New System.Drawing.Size(83, 20)
        Me.TB_VID.TabIndex = 1
        Me.TB_VID.Text = "xxxxxxxx"
        Me.TB_VID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_VID.Visible = False
        '
        'L_VID
        '
        Me.L_VID.AutoSize = True
        Me.L_VID.Location = New System.Drawing.Point(110, 12)
        Me.L_VID.Name = "L_VID"
        Me.L_VID.Size = New System.Drawing.Size(25, 13)
        Me.L_VID.TabIndex = 0
        Me.L_VID.Text = "VID"
        Me.L_VID.Visible = False
        '
        'GB_KR
        '
        Me.GB_KR.Controls.Add(Me.CB_KR_H_Ein)
        Me.GB_KR.Controls.Add(Me.CB_KR_G_Ein)
        Me.GB_KR.Controls.Add(Me.CB_KR_F_Ein)
        Me.GB_KR.Controls.Add(Me.CB_KR_E_Ein)
        Me.GB_KR.Controls.Add(Me.CB_KR_D_Ein)
        Me.GB_KR.Controls.Add(Me.CB_KR_C_Ein)
        Me.GB_KR.Controls.Add(Me.CB_KR_B_Ein)
        Me.GB_KR.Controls.Add(Me.CB_KR_A_Ein)
        Me.GB_KR.Controls.Add(Me.Button1)
        Me.GB_KR.Controls.Add(Me.L_alleKR)
        Me.GB_KR.Controls.Add(Me.ChB_alleKR)
        Me.GB_KR.Controls.Add(Me.L_copyright2)
        Me.GB_KR.Controls.Add(Me.B_OK_KR)
        Me.GB_KR.Controls.Add(Me.L_KR_H_Ein)
        Me.GB_KR.Controls.Add(Me.L_KR_G_Ein)
        Me.GB_KR.Controls.Add(Me.L_KR_F_Ein)
        Me.GB_KR.Controls.Add(Me.L_KR_E_Ein)
        Me.GB_KR.Controls.Add(Me.L_KR_D_Ein)
        Me.GB_KR.Controls.Add(Me.L_KR_C_Ein)
        Me.GB_KR.Controls.Add(Me.L_KR_B_Ein)
        Me.GB_KR.Controls.Add(Me.L_KR_A_Ein)
        Me.GB_KR.Controls.Add(Me.L_AnzKR)
        Me.GB_KR.Controls.Add(Me.CB_AnzKR)
        Me.GB_KR.Controls.Add(Me.CB_MatteNr)
        Me.GB_KR.Controls.Add(Me.L_MatteNr)
        Me.GB_KR.Location = New System.Drawing.Point(12, 132)
        Me.GB_KR.Name = "GB_KR"
        Me.GB_KR.Size = New System.Drawing.Size(532, 131)
        Me.GB_KR.TabIndex = 1
        Me.GB_KR.TabStop = False
        Me.GB_KR.Text = "Kampfrichter"
        Me.GB_KR.Visible = False
        '
        'CB_KR_H_Ein
        '
        Me.CB_KR_H_Ein.Location = New System.Drawing.Point(435, 94)
        Me.CB_KR_H_Ein.Name = "CB_KR_H_Ein"
        Me.CB_KR_H_Ein.Size = New System.Drawing.Size(86, 20)
        Me.CB_KR_H_Ein.TabIndex = 37
        '
        'CB_KR_G_Ein
        '
        Me.CB_KR_G_Ein.Location = New System.Drawing.Point(305, 94)
        Me.CB_KR_G_Ein.Name = "CB_KR_G_Ein"
        Me.CB_KR_G_Ein.Size = New System.Drawing.Size(86, 20)
        Me.CB_KR_G_Ein.TabIndex = 37
        '
        'CB_KR_F_Ein
        '
        Me.CB_KR_F_Ein.Location = New System.Drawing.Point(177, 94)
        Me.CB_KR_F_Ein.Name = "CB_KR_F_Ein"
        Me.CB_KR_F_Ein.Size = New System.Drawing.Size(86, 20)
        Me.CB_KR_F_Ein.TabIndex = 37
        '
        'CB_KR_E_Ein
        '
        Me.CB_KR_E_Ein.Location = New System.Drawing.Point(49, 95)
        Me.CB_KR_E_Ein.Name = "CB_KR_E_Ein"
        Me.CB_KR_E_Ein.Size = New System.Drawing.Size(86, 20)
        Me.CB_KR_E_Ein.TabIndex = 37
        '
        'CB_KR_D_Ein
        '
        Me.CB_KR_D_Ein.Location = New System.Drawing.Point(435, 57)
        Me.CB_KR_D_Ein.Name = "CB_KR_D_Ein"
        Me.CB_KR_D_Ein.Size = New System.Drawing.Size(86, 20)
        Me.CB_KR_D_Ein.TabIndex = 37
        '
        'CB_KR_C_Ein
        '
        Me.CB_KR_C_Ein.Location = New System.Drawing.Point(305, 57)
        Me.CB_KR_C_Ein.Name = "CB_KR_C_Ein"
        Me.CB_KR_C_Ein.Size = New System.Drawing.Size(86, 20)
        Me.CB_KR_C_Ein.TabIndex = 37
        '
        'CB_KR_B_Ein
        '
        Me.CB_KR_B_Ein.Location = New System.Drawing.Point(178, 57)
        Me.CB_KR_B_Ein.Name = "CB_KR_B_Ein"
        Me.CB_KR_B_Ein.Size = New System.Drawing.Size(86, 20)
        Me.CB_KR_B_Ein.TabIndex = 37
        '
        'CB_KR_A_Ein
        '
        Me.CB_KR_A_Ein.Location = New System.Drawing.Point(49, 57)
        Me.CB_KR_A_Ein.Name = "CB_KR_A_Ein"
        Me.CB_KR_A_Ein.Size = New System.Drawing.Size(86, 20)
        Me.CB_KR_A_Ein.TabIndex = 37
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(229, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 23)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Bearbeiten"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'L_alleKR
        '
        Me.L_alleKR.AutoSize = True
        Me.L_alleKR.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_alleKR.Location = New System.Drawing.Point(227, 15)
        Me.L_alleKR.Name = "L_alleKR"
        Me.L_alleKR.Size = New System.Drawing.Size(34, 12)
        Me.L_alleKR.TabIndex = 20
        Me.L_alleKR.Text = "alle KR"
        Me.L_alleKR.Visible = False
        '
        'ChB_alleKR
        '
        Me.ChB_alleKR.AutoSize = True
        Me.ChB_alleKR.Location = New System.Drawing.Point(237, 30)
        Me.ChB_alleKR.Name = "ChB_alleKR"
        Me.ChB_alleKR.Size = New System.Drawing.Size(15, 14)
        Me.ChB_alleKR.TabIndex = 20
        Me.ChB_alleKR.UseVisualStyleBackColor = True
        Me.ChB_alleKR.Visible = False
        '
        'L_copyright2
        '
        Me.L_copyright2.AutoSize = True
        Me.L_copyright2.Location = New System.Drawing.Point(334, 18)
        Me.L_copyright2.Name = "L_copyright2"
        Me.L_copyright2.Size = New System.Drawing.Size(140, 26)
        Me.L_copyright2.Text = "Copyright by Max Beispiel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und Erik Muster 2010"
        Me.L_copyright2.TabIndex = 35
        Me.L_copyright2.Visible = False
        '
        'B_OK_KR
        '
        Me.B_OK_KR.Location = New System.Drawing.Point(480, 15)
        Me.B_OK_KR.Name = "B_OK_KR"
        Me.B_OK_KR.Size = New System.Drawing.Size(42, 23)
        Me.B_OK_KR.TabIndex = 19
        Me.B_OK_KR.Text = "OK"
        Me.B_OK_KR.UseVisualStyleBackColor = True
        Me.B_OK_KR.Visible = False
        '
        'L_KR_H_Ein
        '
        Me.L_KR_H_Ein.AutoSize = True
        Me.L_KR_H_Ein.Location = New System.Drawing.Point(400, 97)
        Me.L_KR_H_Ein.Name = "L_KR_H_Ein"
        Me.L_KR_H_Ein.Size = New System.Drawing.Size(33, 13)
        Me.L_KR_H_Ein.TabIndex = 11
        Me.L_KR_H_Ein.Text = "KR H"
        '
        'L_KR_G_Ein
        '
        Me.L_KR_G_Ein.AutoSize = True
        Me.L_KR_G_Ein.Location = New System.Drawing.Point(270, 97)
        Me.L_KR_G_Ein.Name = "L_KR_G_Ein"
        Me.L_KR_G_Ein.Size = New System.Drawing.Size(33, 13)
        Me.L_KR_G_Ein.TabIndex = 18
        Me.L_KR_G_Ein.Text = "KR G"
        '
        'L_KR_F_Ein
        '
        Me.L_KR_F_Ein.AutoSize = True
        Me.L_KR_F_Ein.Location = New System.Drawing.Point(140, 97)
        Me.L_KR_F_Ein.Name = "L_KR_F_Ein"
        Me.L_KR_F_Ein.Size = New System.Drawing.Size(31, 13)
        Me.L_KR_F_Ein.TabIndex = 17
        Me.L_KR_F_Ein.Text = "KR F"
        '
        'L_KR_E_Ein
        '
        Me.L_KR_E_Ein.AutoSize = True
        Me.L_KR_E_Ein.Location = New System.Drawing.Point(10, 97)
        Me.L_KR_E_Ein.Name = "L_KR_E_Ein"
        Me.L_KR_E_Ein.Size = New System.Drawing.Size(32, 13)
        Me.L_KR_E_Ein.TabIndex = 16
        Me.L_KR_E_Ein.Text = "KR E"
        '
        'L_KR_D_Ein
        '
        Me.L_KR_D_Ein.AutoSize = True
        Me.L_KR_D_Ein.Location = New System.Drawing.Point(400, 60)
        Me.L_KR_D_Ein.Name = "L_KR_D_Ein"
        Me.L_KR_D_Ein.Size = New System.Drawing.Size(33, 13)
        Me.L_KR_D_Ein.TabIndex = 2
        Me.L_KR_D_Ein.Text = "KR D"
        '
        'L_KR_C_Ein
        '
        Me.L_KR_C_Ein.AutoSize = True
        Me.L_KR_C_Ein.Location = New System.Drawing.Point(270, 60)
        Me.L_KR_C_Ein.Name = "L_KR_C_Ein"
        Me.L_KR_C_Ein.Size = New System.Drawing.Size(32, 13)
        Me.L_KR_C_Ein.TabIndex = 10
        Me.L_KR_C_Ein.Text = "KR C"
        '
        'L_KR_B_Ein
        '
        Me.L_KR_B_Ein.AutoSize = True
        Me.L_KR_B_Ein.Location = New System.Drawing.Point(140, 60)
        Me.L_KR_B_Ein.Name = "L_KR_B_Ein"
        Me.L_KR_B_Ein.Size = New System.Drawing.Size(32, 13)
        Me.L_KR_B_Ein.TabIndex = 9
        Me.L_KR_B_Ein.Text = "KR B"
        '
        'L_KR_A_Ein
        '
        Me.L_KR_A_Ein.AutoSize = True
        Me.L_KR_A_Ein.Location = New System.Drawing.Point(10, 60)
        Me.L_KR_A_Ein.Name = "L_KR_A_Ein"
        Me.L_KR_A_Ein.Size = New System.Drawing.Size(32, 13)
        Me.L_KR_A_Ein.TabIndex = 8
        Me.L_KR_A_Ein.Text = "KR A"
        '
        'L_AnzKR
        '
        Me.L_AnzKR.AutoSize = True
        Me.L_AnzKR.Location = New System.Drawing.Point(114, 30)
        Me.L_AnzKR.Name = "L_AnzKR"
        Me.L_AnzKR.Size = New System.Drawing.Size(57, 13)
        Me.L_AnzKR.TabIndex = 4
        Me.L_AnzKR.Text = "Anzahl KR"
        '
        'CB_AnzKR
        '
        Me.CB_AnzKR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_AnzKR.FormattingEnabled = True
        Me.CB_AnzKR.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CB_AnzKR.Location = New System.Drawing.Point(183, 27)
        Me.CB_AnzKR.Name = "CB_AnzKR"
        Me.CB_AnzKR.Size = New System.Drawing.Size(35, 21)
        Me.CB_AnzKR.TabIndex = 3
        '
        'CB_MatteNr
        '
        Me.CB_MatteNr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_MatteNr.FormattingEnabled = True
        Me.CB_MatteNr.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.CB_MatteNr.Location = New System.Drawing.Point(70, 27)
        Me.CB_MatteNr.Name = "CB_MatteNr"
        Me.CB_MatteNr.Size = New System.Drawing.Size(35, 21)
        Me.CB_MatteNr.TabIndex = 2
        '
        'L_MatteNr
        '
        Me.L_MatteNr.AutoSize = True
        Me.L_MatteNr.Location = New System.Drawing.Point(10, 30)
        Me.L_MatteNr.Name = "L_MatteNr"
        Me.L_MatteNr.Size = New System.Drawing.Size(51, 13)
        Me.L_MatteNr.TabIndex = 0
        Me.L_MatteNr.Text = "Matte Nr."
        '
        'GB_B
        '
        Me.GB_B.Controls.Add(Me.CB_Beob)
        Me.GB_B.Controls.Add(Me.ChB_Video)
        Me.GB_B.Location = New System.Drawing.Point(190, 269)
        Me.GB_B.Name = "GB_B"
        Me.GB_B.Size = New System.Drawing.Size(169, 63)
        Me.GB_B.TabIndex = 2
        Me.GB_B.TabStop = False
        Me.GB_B.Text = "Beobachter"
        Me.GB_B.Visible = False
        '
        'CB_Beob
        '
        Me.CB_Beob.Location = New System.Drawing.Point(7, 37)
        Me.CB_Beob.Name = "CB_Beob"
        Me.CB_Beob.Size = New System.Drawing.Size(153, 20)
        Me.CB_Beob.TabIndex = 2
        '
        'ChB_Video
        '
        Me.ChB_Video.AutoSize = True
        Me.ChB_Video.Location = New System.Drawing.Point(107, 9)
        Me.ChB_Video.Name = "ChB_Video"
        Me.ChB_Video.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChB_Video.Size = New System.Drawing.Size(53, 17)
        Me.ChB_Video.TabIndex = 1
        Me.ChB_Video.Text = "Video"
        Me.ChB_Video.UseVisualStyleBackColor = True
        Me.ChB_Video.Visible = False
        '
        'B_OK_Ein
        '
        Me.B_OK_Ein.Location = New System.Drawing.Point(317, 338)
        Me.B_OK_Ein.Name = "B_OK_Ein"
        Me.B_OK_Ein.Size = New System.Drawing.Size(42, 23)
        Me.B_OK_Ein.TabIndex = 20
        Me.B_OK_Ein.Text = "OK"
        Me.B_OK_Ein.UseVisualStyleBackColor = True
        Me.B_OK_Ein.Visible = False
        '
        'B_ÄND_Ein
        '
        Me.B_ÄND_Ein.Location = New System.Drawing.Point(248, 338)
        Me.B_ÄND_Ein.Name = "B_ÄND_Ein"
        Me.B_ÄND_Ein.Size = New System.Drawing.Size(66, 23)
        Me.B_ÄND_Ein.TabIndex = 21
        Me.B_ÄND_Ein.Text = "ÄNDERN"
        Me.B_ÄND_Ein.UseVisualStyleBackColor = True
        Me.B_ÄND_Ein.Visible = False
        '
        'B_HILFE_Ein
        '
        Me.B_HILFE_Ein.Enabled = False
        Me.B_HILFE_Ein.Location = New System.Drawing.Point(190, 338)
        Me.B_HILFE_Ein.Name = "B_HILFE_Ein"
        Me.B_HILFE_Ein.Size = New System.Drawing.Size(53, 23)
        Me.B_HILFE_Ein.TabIndex = 14
        Me.B_HILFE_Ein.Text = "HILFE"
        Me.B_HILFE_Ein.UseVisualStyleBackColor = True
        Me.B_HILFE_Ein.Visible = False
        '
        'PB_Ein4
        '
        Me.PB_Ein4.Image = My.Resources.Resources.hjv
        Me.PB_Ein4.Location = New System.Drawing.Point(462, 278)
        Me.PB_Ein4.Name = "PB_Ein4"
        Me.PB_Ein4.Size = New System.Drawing.Size(80, 80)
        Me.PB_Ein4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein4.TabIndex = 6
        Me.PB_Ein4.TabStop = False
        '
        'PB_Ein3
        '
        Me.PB_Ein3.Image = My.Resources.Resources.rh
        Me.PB_Ein3.Location = New System.Drawing.Point(376, 278)
        Me.PB_Ein3.Name = "PB_Ein3"
        Me.PB_Ein3.Size = New System.Drawing.Size(80, 80)
        Me.PB_Ein3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein3.TabIndex = 5
        Me.PB_Ein3.TabStop = False
        '
        'PB_Ein2
        '
        Me.PB_Ein2.Image = My.Resources.Resources.pf
        Me.PB_Ein2.Location = New System.Drawing.Point(98, 278)
        Me.PB_Ein2.Name = "PB_Ein2"
        Me.PB_Ein2.Size = New System.Drawing.Size(80, 80)
        Me.PB_Ein2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein2.TabIndex = 4
        Me.PB_Ein2.TabStop = False
        '
        'PB_Ein1
        '
        Me.PB_Ein1.Image = My.Resources.Resources.saar1
        Me.PB_Ein1.InitialImage = CType(resources.GetObject("PB_Ein1.InitialImage"), System.Drawing.Image)
        Me.PB_Ein1.Location = New System.Drawing.Point(12, 278)
        Me.PB_Ein1.Name = "PB_Ein1"
        Me.PB_Ein1.Size = New System.Drawing.Size(80, 80)
        Me.PB_Ein1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein1.TabIndex = 3
        Me.PB_Ein1.TabStop = False
        '
        'VEinstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 371)
        Me.Controls.Add(Me.B_HILFE_Ein)
        Me.Controls.Add(Me.B_ÄND_Ein)
        Me.Controls.Add(Me.B_OK_Ein)
        Me.Controls.Add(Me.PB_Ein4)
        Me.Controls.Add(Me.PB_Ein3)
        Me.Controls.Add(Me.PB_Ein2)
        Me.Controls.Add(Me.PB_Ein1)
        Me.Controls.Add(Me.GB_B)
        Me.Controls.Add(Me.GB_KR)
        Me.Controls.Add(Me.GB_V)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 70)
        Me.Name = "VEinstellungen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Turnier"
        Me.GB_V.ResumeLayout(False)
        Me.GB_V.PerformLayout()
        Me.GB_KR.ResumeLayout(False)
        Me.GB_KR.PerformLayout()
        Me.GB_B.ResumeLayout(False)
        Me.GB_B.PerformLayout()
        CType(Me.PB_Ein4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB_V As System.Windows.Forms.GroupBox
    Friend WithEvents TB_VID As System.Windows.Forms.TextBox
    Friend WithEvents L_VID As System.Windows.Forms.Label
    Friend WithEvents L_DAT As System.Windows.Forms.Label
    Friend WithEvents CB_VArt As System.Windows.Forms.ComboBox
    Friend WithEvents CB_VNiveau As System.Windows.Forms.ComboBox
    Friend WithEvents CB_VKlasse As System.Windows.Forms.ComboBox
    Friend WithEvents CB_VOrt As System.Windows.Forms.TextBox
    Friend WithEvents L_VArt As System.Windows.Forms.Label
    Friend WithEvents L_VNiveau As System.Windows.Forms.Label
    Friend WithEvents L_VKlasse As System.Windows.Forms.Label
    Friend WithEvents L_VOrt As System.Windows.Forms.Label
    Friend WithEvents GB_KR As System.Windows.Forms.GroupBox
    Friend WithEvents L_AnzKR As System.Windows.Forms.Label
    Friend WithEvents CB_AnzKR As System.Windows.Forms.ComboBox
    Friend WithEvents CB_MatteNr As System.Windows.Forms.ComboBox
    Friend WithEvents L_MatteNr As System.Windows.Forms.Label
    Friend WithEvents B_OK_V As System.Windows.Forms.Button
    Friend WithEvents L_KR_C_Ein As System.Windows.Forms.Label
    Friend WithEvents L_KR_B_Ein As System.Windows.Forms.Label
    Friend WithEvents L_KR_A_Ein As System.Windows.Forms.Label
    Friend WithEvents L_KR_D_Ein As System.Windows.Forms.Label
    Friend WithEvents L_KR_H_Ein As System.Windows.Forms.Label
    Friend WithEvents L_KR_G_Ein As System.Windows.Forms.Label
    Friend WithEvents L_KR_F_Ein As System.Windows.Forms.Label
    Friend WithEvents L_KR_E_Ein As System.Windows.Forms.Label
    Friend WithEvents B_OK_KR As System.Windows.Forms.Button
    Friend WithEvents GB_B As System.Windows.Forms.GroupBox
    Friend WithEvents PB_Ein1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein4 As System.Windows.Forms.PictureBox
    Friend WithEvents B_OK_Ein As System.Windows.Forms.Button
    Friend WithEvents B_ÄND_Ein As System.Windows.Forms.Button
    Friend WithEvents B_HILFE_Ein As System.Windows.Forms.Button
    Friend WithEvents D_Hilfe_Ein As System.Windows.Forms.FontDialog
    Friend WithEvents DTP_Veran As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChB_Video As System.Windows.Forms.CheckBox
    Friend WithEvents L_copyright2 As System.Windows.Forms.Label
    Friend WithEvents L_VT As System.Windows.Forms.Label
    Friend WithEvents ChB_VT As System.Windows.Forms.CheckBox
    Friend WithEvents L_alleKR As System.Windows.Forms.Label
    Friend WithEvents ChB_alleKR As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_Koka As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CB_KR_G_Ein As System.Windows.Forms.TextBox
    Friend WithEvents CB_KR_F_Ein As System.Windows.Forms.TextBox
    Friend WithEvents CB_KR_E_Ein As System.Windows.Forms.TextBox
    Friend WithEvents CB_KR_D_Ein As System.Windows.Forms.TextBox
    Friend WithEvents CB_KR_C_Ein As System.Windows.Forms.TextBox
    Friend WithEvents CB_KR_B_Ein As System.Windows.Forms.TextBox
    Friend WithEvents CB_KR_A_Ein As System.Windows.Forms.TextBox
    Friend WithEvents CB_KR_H_Ein As System.Windows.Forms.TextBox
    Friend WithEvents CB_Beob As System.Windows.Forms.TextBox
    Friend WithEvents ChB_blau As System.Windows.Forms.CheckBox
End Class
