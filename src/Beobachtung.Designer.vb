Partial Class Beobachtung
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Beobachtung))
        Me.GB_Vor = New System.Windows.Forms.GroupBox
        Me.B_LÖSCH_Vor = New System.Windows.Forms.Button
        Me.TB_Vorschau = New System.Windows.Forms.TextBox
        Me.GB_Wertung = New System.Windows.Forms.GroupBox
        Me.B_Ir = New System.Windows.Forms.Button
        Me.B_Ww = New System.Windows.Forms.Button
        Me.B_Iw = New System.Windows.Forms.Button
        Me.B_Kw = New System.Windows.Forms.Button
        Me.B_Wr = New System.Windows.Forms.Button
        Me.B_Kr = New System.Windows.Forms.Button
        Me.B_Yw = New System.Windows.Forms.Button
        Me.B_Yr = New System.Windows.Forms.Button
        Me.GB_Strafen = New System.Windows.Forms.GroupBox
        Me.B_Sw = New System.Windows.Forms.Button
        Me.B_Sr = New System.Windows.Forms.Button
        Me.B_Hw = New System.Windows.Forms.Button
        Me.B_Hr = New System.Windows.Forms.Button
        Me.B_Vr = New System.Windows.Forms.Button
        Me.B_Vw = New System.Windows.Forms.Button
        Me.GB_Newaza = New System.Windows.Forms.GroupBox
        Me.B_Tr = New System.Windows.Forms.Button
        Me.B_Ow = New System.Windows.Forms.Button
        Me.B_Or = New System.Windows.Forms.Button
        Me.B_Tw = New System.Windows.Forms.Button
        Me.GB_Hz_Det = New System.Windows.Forms.GroupBox
        Me.B_Hz_Hantei = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.B_Hz_fehlt = New System.Windows.Forms.Button
        Me.B_Hz_Klord = New System.Windows.Forms.Button
        Me.B_Hz_Str = New System.Windows.Forms.Button
        Me.B_Hz_Beh = New System.Windows.Forms.Button
        Me.B_Hz_Unt = New System.Windows.Forms.Button
        Me.B_Hz_Arzt = New System.Windows.Forms.Button
        Me.B_Hz_ung = New System.Windows.Forms.Button
        Me.B_Hz_T = New System.Windows.Forms.Button
        Me.B_Hz_M = New System.Windows.Forms.Button
        Me.B_Hz_Y = New System.Windows.Forms.Button
        Me.B_Hz_W = New System.Windows.Forms.Button
        Me.B_Hz_I = New System.Windows.Forms.Button
        Me.B_Hz_IN = New System.Windows.Forms.Button
        Me.B_Hz_AUS = New System.Windows.Forms.Button
        Me.B_Hz_Kor = New System.Windows.Forms.Button
        Me.B_Hz_WaI = New System.Windows.Forms.Button
        Me.B_Hz_O = New System.Windows.Forms.Button
        Me.B_Hz_K = New System.Windows.Forms.Button
        Me.GB_Sonst = New System.Windows.Forms.GroupBox
        Me.B_H = New System.Windows.Forms.Button
        Me.B_GS = New System.Windows.Forms.Button
        Me.B_Hantei_w = New System.Windows.Forms.Button
        Me.B_Hantei_r = New System.Windows.Forms.Button
        Me.B_aussen = New System.Windows.Forms.Button
        Me.B_innen = New System.Windows.Forms.Button
        Me.B_Form = New System.Windows.Forms.Button
        Me.B_Aufg = New System.Windows.Forms.Button
        Me.B_Wgr = New System.Windows.Forms.Button
        Me.B_Armh = New System.Windows.Forms.Button
        Me.B_OK_Beob = New System.Windows.Forms.Button
        Me.B_FALSCH_Beob = New System.Windows.Forms.Button
        Me.B_Mat = New System.Windows.Forms.Button
        Me.B_N = New System.Windows.Forms.Button
        Me.B_Griff = New System.Windows.Forms.Button
        Me.B_Rolle = New System.Windows.Forms.Button
        Me.B_def = New System.Windows.Forms.Button
        Me.B_MR = New System.Windows.Forms.Button
        Me.B_Sonst = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.B_FA = New System.Windows.Forms.Button
        Me.B_Unsport = New System.Windows.Forms.Button
        Me.B_Gr_u_G = New System.Windows.Forms.Button
        Me.B_Kawa = New System.Windows.Forms.Button
        Me.B_Div = New System.Windows.Forms.Button
        Me.B_zf = New System.Windows.Forms.Button
        Me.B_zs = New System.Windows.Forms.Button
        Me.B_Handz = New System.Windows.Forms.Button
        Me.GB_Str_Det1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.B_J_Sonst = New System.Windows.Forms.Button
        Me.B_J_Knie = New System.Windows.Forms.Button
        Me.B_J_back = New System.Windows.Forms.Button
        Me.GB_Form = New System.Windows.Forms.GroupBox
        Me.B_Aufm = New System.Windows.Forms.Button
        Me.B_SON = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.B_Klord = New System.Windows.Forms.Button
        Me.GB_zufrüh = New System.Windows.Forms.GroupBox
        Me.B_Hgr_N = New System.Windows.Forms.Button
        Me.GB_Str_Det2 = New System.Windows.Forms.GroupBox
        Me.B_Judogi = New System.Windows.Forms.Button
        Me.GB_Zuordnung = New System.Windows.Forms.GroupBox
        Me.GB_Korr_KR = New System.Windows.Forms.GroupBox
        Me.B_Korr_KR_OK = New System.Windows.Forms.Button
        Me.L_Korr_KR_ARR = New System.Windows.Forms.Label
        Me.L_Korr_KR_ARL = New System.Windows.Forms.Label
        Me.L_Korr_KR_HKR = New System.Windows.Forms.Label
        Me.CB_Korr_KR_AR_R = New System.Windows.Forms.ComboBox
        Me.CB_Korr_KR_HKR = New System.Windows.Forms.ComboBox
        Me.CB_Korr_KR_AR_L = New System.Windows.Forms.ComboBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TB_Kampf = New System.Windows.Forms.TextBox
        Me.TB_Aktion = New System.Windows.Forms.TextBox
        Me.RB_Beob_beide_AR = New System.Windows.Forms.RadioButton
        Me.GB_NächstKampf = New System.Windows.Forms.GroupBox
        Me.B_Start_KR = New System.Windows.Forms.Button
        Me.L_DP = New System.Windows.Forms.Label
        Me.L_Schwkgrad = New System.Windows.Forms.Label
        Me.TB_SEK = New System.Windows.Forms.TextBox
        Me.TB_MIN = New System.Windows.Forms.TextBox
        Me.B_nächstK = New System.Windows.Forms.Button
        Me.L_Zeit = New System.Windows.Forms.Label
        Me.RB_SK = New System.Windows.Forms.RadioButton
        Me.RB_NK = New System.Windows.Forms.RadioButton
        Me.RB_LK = New System.Windows.Forms.RadioButton
        Me.RB_Beob_alle_KR = New System.Windows.Forms.RadioButton
        Me.CB_Beob_AR_R = New System.Windows.Forms.ComboBox
        Me.CB_Beob_AR_L = New System.Windows.Forms.ComboBox
        Me.CB_Beob_HKR = New System.Windows.Forms.ComboBox
        Me.RB_Beob_AR_R = New System.Windows.Forms.RadioButton
        Me.RB_Beob_AR_L = New System.Windows.Forms.RadioButton
        Me.RB_Beob_HKR = New System.Windows.Forms.RadioButton
        Me.GB_Stopuhr = New System.Windows.Forms.GroupBox
        Me.PB_Stopuhr = New System.Windows.Forms.PictureBox
        Me.GB_Hgr_Zeit = New System.Windows.Forms.GroupBox
        Me.B_Hgr_W = New System.Windows.Forms.Button
        Me.B_Hgr_Y = New System.Windows.Forms.Button
        Me.B_Hgr_K = New System.Windows.Forms.Button
        Me.GB_Verw_Vid = New System.Windows.Forms.GroupBox
        Me.TB_Bandzeit = New System.Windows.Forms.TextBox
        Me.TB_Band = New System.Windows.Forms.TextBox
        Me.ChB_Video_Auswahl = New System.Windows.Forms.CheckBox
        Me.GB_aktKampf = New System.Windows.Forms.GroupBox
        Me.TB_aktK_Aktionen = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A1 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A1 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A1 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A8 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A9 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A10 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A2 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A4 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A5 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A6 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A7 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR_A3 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A8 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A9 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A10 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A2 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A4 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A5 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A6 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A7 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL_A3 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A8 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A9 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A10 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A2 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A4 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A5 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A6 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A7 = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR_A3 = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARR = New System.Windows.Forms.TextBox
        Me.TB_aktK_ARL = New System.Windows.Forms.TextBox
        Me.TB_aktK_HKR = New System.Windows.Forms.TextBox
        Me.L_copyright5 = New System.Windows.Forms.Label
        Me.Stoppuhr = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB_Ki_R = New System.Windows.Forms.Button
        Me.TB_Ang_R = New System.Windows.Forms.Button
        Me.TB_Ki_W = New System.Windows.Forms.Button
        Me.TB_Ang_W = New System.Windows.Forms.Button
        Me.PB_Beob_Augen = New System.Windows.Forms.PictureBox
        Me.PB_Beob_Bild = New System.Windows.Forms.PictureBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Button4 = New System.Windows.Forms.Button
        Me.ChB_Lob = New System.Windows.Forms.CheckBox
        Me.B_Korr_KR_Paarung = New System.Windows.Forms.Button
        Me.B_KAnsehen = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.GB_Vor.SuspendLayout()
        Me.GB_Wertung.SuspendLayout()
        Me.GB_Strafen.SuspendLayout()
        Me.GB_Newaza.SuspendLayout()
        Me.GB_Hz_Det.SuspendLayout()
        Me.GB_Sonst.SuspendLayout()
        Me.GB_Str_Det1.SuspendLayout()
        Me.GB_Form.SuspendLayout()
        Me.GB_zufrüh.SuspendLayout()
        Me.GB_Str_Det2.SuspendLayout()
        Me.GB_Zuordnung.SuspendLayout()
        Me.GB_Korr_KR.SuspendLayout()
        Me.GB_NächstKampf.SuspendLayout()
        Me.GB_Stopuhr.SuspendLayout()
        CType(Me.PB_Stopuhr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Hgr_Zeit.SuspendLayout()
        Me.GB_Verw_Vid.SuspendLayout()
        Me.GB_aktKampf.SuspendLayout()
        CType(Me.PB_Beob_Augen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Beob_Bild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GB_Vor
        '
        Me.GB_Vor.Controls.Add(Me.B_LÖSCH_Vor)
        Me.GB_Vor.Controls.Add(Me.TB_Vorschau)
        Me.GB_Vor.Location = New System.Drawing.Point(10, 4)
        Me.GB_Vor.Name = "GB_Vor"
        Me.GB_Vor.Size = New System.Drawing.Size(212, 45)
        Me.GB_Vor.TabIndex = 0
        Me.GB_Vor.TabStop = False
        Me.GB_Vor.Text = "Vorschau"
        '
        'B_LÖSCH_Vor
        '
        Me.B_LÖSCH_Vor.Location = New System.Drawing.Point(10, 16)
        Me.B_LÖSCH_Vor.Name = "B_LÖSCH_Vor"
        Me.B_LÖSCH_Vor.Size = New System.Drawing.Size(75, 23)
        Me.B_LÖSCH_Vor.TabIndex = 1
        Me.B_LÖSCH_Vor.Text = "LÖSCHEN"
        Me.B_LÖSCH_Vor.UseVisualStyleBackColor = True
        '
        'TB_Vorschau
        '
        Me.TB_Vorschau.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Vorschau.Location = New System.Drawing.Point(106, 13)
        Me.TB_Vorschau.Name = "TB_Vorschau"
        Me.TB_Vorschau.Size = New System.Drawing.Size(100, 24)
        Me.TB_Vorschau.TabIndex = 0
        '
        'GB_Wertung
        '
        Me.GB_Wertung.Controls.Add(Me.B_Ir)
        Me.GB_Wertung.Controls.Add(Me.B_Ww)
        Me.GB_Wertung.Controls.Add(Me.B_Iw)
        Me.GB_Wertung.Controls.Add(Me.B_Kw)
        Me.GB_Wertung.Controls.Add(Me.B_Wr)
        Me.GB_Wertung.Controls.Add(Me.B_Kr)
        Me.GB_Wertung.Controls.Add(Me.B_Yw)
        Me.GB_Wertung.Controls.Add(Me.B_Yr)
        Me.GB_Wertung.Location = New System.Drawing.Point(10, 107)
        Me.GB_Wertung.Name = "GB_Wertung"
        Me.GB_Wertung.Size = New System.Drawing.Size(134, 93)
        Me.GB_Wertung.TabIndex = 1
        Me.GB_Wertung.TabStop = False
        Me.GB_Wertung.Text = "Wertungen"
        '
        'B_Ir
        '
        Me.B_Ir.BackColor = System.Drawing.Color.Red
        Me.B_Ir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Ir.Location = New System.Drawing.Point(95, 51)
        Me.B_Ir.Name = "B_Ir"
        Me.B_Ir.Size = New System.Drawing.Size(30, 30)
        Me.B_Ir.TabIndex = 12
        Me.B_Ir.Text = "I"
        Me.B_Ir.UseVisualStyleBackColor = False
        '
        'B_Ww
        '
        Me.B_Ww.BackColor = System.Drawing.Color.White
        Me.B_Ww.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Ww.Location = New System.Drawing.Point(65, 19)
        Me.B_Ww.Name = "B_Ww"
        Me.B_Ww.Size = New System.Drawing.Size(30, 30)
        Me.B_Ww.TabIndex = 9
        Me.B_Ww.Text = "W"
        Me.B_Ww.UseVisualStyleBackColor = False
        '
        'B_Iw
        '
        Me.B_Iw.BackColor = System.Drawing.Color.White
        Me.B_Iw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Iw.Location = New System.Drawing.Point(95, 19)
        Me.B_Iw.Name = "B_Iw"
        Me.B_Iw.Size = New System.Drawing.Size(30, 30)
        Me.B_Iw.TabIndex = 11
        Me.B_Iw.Text = "I"
        Me.B_Iw.UseVisualStyleBackColor = False
        '
        'B_Kw
        '
        Me.B_Kw.BackColor = System.Drawing.Color.White
        Me.B_Kw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Kw.Location = New System.Drawing.Point(5, 19)
        Me.B_Kw.Name = "B_Kw"
        Me.B_Kw.Size = New System.Drawing.Size(30, 30)
        Me.B_Kw.TabIndex = 5
        Me.B_Kw.Text = "K"
        Me.B_Kw.UseVisualStyleBackColor = False
        '
        'B_Wr
        '
        Me.B_Wr.BackColor = System.Drawing.Color.Red
        Me.B_Wr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Wr.Location = New System.Drawing.Point(65, 51)
        Me.B_Wr.Name = "B_Wr"
        Me.B_Wr.Size = New System.Drawing.Size(30, 30)
        Me.B_Wr.TabIndex = 10
        Me.B_Wr.Text = "W"
        Me.B_Wr.UseVisualStyleBackColor = False
        '
        'B_Kr
        '
        Me.B_Kr.BackColor = System.Drawing.Color.Red
        Me.B_Kr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Kr.Location = New System.Drawing.Point(5, 51)
        Me.B_Kr.Name = "B_Kr"
        Me.B_Kr.Size = New System.Drawing.Size(30, 30)
        Me.B_Kr.TabIndex = 6
        Me.B_Kr.Text = "K"
        Me.B_Kr.UseVisualStyleBackColor = False
        '
        'B_Yw
        '
        Me.B_Yw.BackColor = System.Drawing.Color.White
        Me.B_Yw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Yw.Location = New System.Drawing.Point(35, 19)
        Me.B_Yw.Name = "B_Yw"
        Me.B_Yw.Size = New System.Drawing.Size(30, 30)
        Me.B_Yw.TabIndex = 7
        Me.B_Yw.Text = "Y"
        Me.B_Yw.UseVisualStyleBackColor = False
        '
        'B_Yr
        '
        Me.B_Yr.BackColor = System.Drawing.Color.Red
        Me.B_Yr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Yr.Location = New System.Drawing.Point(35, 51)
        Me.B_Yr.Name = "B_Yr"
        Me.B_Yr.Size = New System.Drawing.Size(30, 30)
        Me.B_Yr.TabIndex = 8
        Me.B_Yr.Text = "Y"
        Me.B_Yr.UseVisualStyleBackColor = False
        '
        'GB_Strafen
        '
        Me.GB_Strafen.Controls.Add(Me.B_Sw)
        Me.GB_Strafen.Controls.Add(Me.B_Sr)
        Me.GB_Strafen.Controls.Add(Me.B_Hw)
        Me.GB_Strafen.Controls.Add(Me.B_Hr)
        Me.GB_Strafen.Controls.Add(Me.B_Vr)
        Me.GB_Strafen.Controls.Add(Me.B_Vw)
        Me.GB_Strafen.Location = New System.Drawing.Point(228, 109)
        Me.GB_Strafen.Name = "GB_Strafen"
        Me.GB_Strafen.Size = New System.Drawing.Size(78, 93)
        Me.GB_Strafen.TabIndex = 2
        Me.GB_Strafen.TabStop = False
        Me.GB_Strafen.Text = "Strafen"
        '
        'B_Sw
        '
        Me.B_Sw.BackColor = System.Drawing.Color.White
        Me.B_Sw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Sw.Location = New System.Drawing.Point(10, 19)
        Me.B_Sw.Name = "B_Sw"
        Me.B_Sw.Size = New System.Drawing.Size(30, 30)
        Me.B_Sw.TabIndex = 9
        Me.B_Sw.Text = "S"
        Me.B_Sw.UseVisualStyleBackColor = False
        '
        'B_Sr
        '
        Me.B_Sr.BackColor = System.Drawing.Color.Red
        Me.B_Sr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Sr.Location = New System.Drawing.Point(10, 51)
        Me.B_Sr.Name = "B_Sr"
        Me.B_Sr.Size = New System.Drawing.Size(30, 30)
        Me.B_Sr.TabIndex = 10
        Me.B_Sr.Text = "S"
        Me.B_Sr.UseVisualStyleBackColor = False
        '
        'B_Hw
        '
        Me.B_Hw.BackColor = System.Drawing.Color.White
        Me.B_Hw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Hw.Location = New System.Drawing.Point(41, 19)
        Me.B_Hw.Name = "B_Hw"
        Me.B_Hw.Size = New System.Drawing.Size(30, 30)
        Me.B_Hw.TabIndex = 11
        Me.B_Hw.Text = "H"
        Me.B_Hw.UseVisualStyleBackColor = False
        '
        'B_Hr
        '
        Me.B_Hr.BackColor = System.Drawing.Color.Red
        Me.B_Hr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Hr.Location = New System.Drawing.Point(41, 51)
        Me.B_Hr.Name = "B_Hr"
        Me.B_Hr.Size = New System.Drawing.Size(30, 30)
        Me.B_Hr.TabIndex = 12
        Me.B_Hr.Text = "H"
        Me.B_Hr.UseVisualStyleBackColor = False
        '
        'B_Vr
        '
        Me.B_Vr.BackColor = System.Drawing.Color.Red
        Me.B_Vr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Vr.Location = New System.Drawing.Point(5, 51)
        Me.B_Vr.Name = "B_Vr"
        Me.B_Vr.Size = New System.Drawing.Size(30, 30)
        Me.B_Vr.TabIndex = 8
        Me.B_Vr.Text = "V"
        Me.B_Vr.UseVisualStyleBackColor = False
        Me.B_Vr.Visible = False
        '
        'B_Vw
        '
        Me.B_Vw.BackColor = System.Drawing.Color.White
        Me.B_Vw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Vw.Location = New System.Drawing.Point(5, 19)
        Me.B_Vw.Name = "B_Vw"
        Me.B_Vw.Size = New System.Drawing.Size(30, 30)
        Me.B_Vw.TabIndex = 7
        Me.B_Vw.Text = "V"
        Me.B_Vw.UseVisualStyleBackColor = False
        Me.B_Vw.Visible = False
        '
        'GB_Newaza
        '
        Me.GB_Newaza.Controls.Add(Me.B_Tr)
        Me.GB_Newaza.Controls.Add(Me.B_Ow)
        Me.GB_Newaza.Controls.Add(Me.B_Or)
        Me.GB_Newaza.Controls.Add(Me.B_Tw)
        Me.GB_Newaza.Controls.Add(Me.GB_Hz_Det)
        Me.GB_Newaza.Location = New System.Drawing.Point(228, 4)
        Me.GB_Newaza.Name = "GB_Newaza"
        Me.GB_Newaza.Size = New System.Drawing.Size(112, 93)
        Me.GB_Newaza.TabIndex = 3
        Me.GB_Newaza.TabStop = False
        Me.GB_Newaza.Text = "Ne-waza"
        '
        'B_Tr
        '
        Me.B_Tr.BackColor = System.Drawing.Color.Red
        Me.B_Tr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Tr.Location = New System.Drawing.Point(56, 49)
        Me.B_Tr.Name = "B_Tr"
        Me.B_Tr.Size = New System.Drawing.Size(50, 30)
        Me.B_Tr.TabIndex = 16
        Me.B_Tr.Text = "Tok"
        Me.B_Tr.UseVisualStyleBackColor = False
        '
        'B_Ow
        '
        Me.B_Ow.BackColor = System.Drawing.Color.White
        Me.B_Ow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Ow.Location = New System.Drawing.Point(6, 20)
        Me.B_Ow.Name = "B_Ow"
        Me.B_Ow.Size = New System.Drawing.Size(50, 30)
        Me.B_Ow.TabIndex = 9
        Me.B_Ow.Text = "Osae"
        Me.B_Ow.UseVisualStyleBackColor = False
        '
        'B_Or
        '
        Me.B_Or.BackColor = System.Drawing.Color.Red
        Me.B_Or.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Or.Location = New System.Drawing.Point(6, 49)
        Me.B_Or.Name = "B_Or"
        Me.B_Or.Size = New System.Drawing.Size(50, 30)
        Me.B_Or.TabIndex = 15
        Me.B_Or.Text = "Osae"
        Me.B_Or.UseVisualStyleBackColor = False
        '
        'B_Tw
        '
        Me.B_Tw.BackColor = System.Drawing.Color.White
        Me.B_Tw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Tw.Location = New System.Drawing.Point(56, 20)
        Me.B_Tw.Name = "B_Tw"
        Me.B_Tw.Size = New System.Drawing.Size(50, 30)
        Me.B_Tw.TabIndex = 10
        Me.B_Tw.Text = "Tok"
        Me.B_Tw.UseVisualStyleBackColor = False
        '
        'GB_Hz_Det
        '
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_Hantei)
        Me.GB_Hz_Det.Controls.Add(Me.Button19)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_fehlt)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_Klord)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_Str)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_Beh)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_Unt)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_Arzt)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_ung)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_T)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_M)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_Y)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_W)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_I)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_IN)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_AUS)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_Kor)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_WaI)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_O)
        Me.GB_Hz_Det.Controls.Add(Me.B_Hz_K)
        Me.GB_Hz_Det.Location = New System.Drawing.Point(82, 0)
        Me.GB_Hz_Det.Name = "GB_Hz_Det"
        Me.GB_Hz_Det.Size = New System.Drawing.Size(367, 100)
        Me.GB_Hz_Det.TabIndex = 30
        Me.GB_Hz_Det.TabStop = False
        Me.GB_Hz_Det.Visible = False
        '
        'B_Hz_Hantei
        '
        Me.B_Hz_Hantei.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_Hantei.Location = New System.Drawing.Point(272, 53)
        Me.B_Hz_Hantei.Name = "B_Hz_Hantei"
        Me.B_Hz_Hantei.Size = New System.Drawing.Size(87, 20)
        Me.B_Hz_Hantei.TabIndex = 36
        Me.B_Hz_Hantei.Text = "Hantei"
        Me.B_Hz_Hantei.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Silver
        Me.Button19.Enabled = False
        Me.Button19.Location = New System.Drawing.Point(272, 73)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(87, 20)
        Me.Button19.TabIndex = 35
        Me.Button19.UseVisualStyleBackColor = False
        '
        'B_Hz_fehlt
        '
        Me.B_Hz_fehlt.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_fehlt.Location = New System.Drawing.Point(60, 73)
        Me.B_Hz_fehlt.Name = "B_Hz_fehlt"
        Me.B_Hz_fehlt.Size = New System.Drawing.Size(45, 20)
        Me.B_Hz_fehlt.TabIndex = 34
        Me.B_Hz_fehlt.Text = "fehlt"
        Me.B_Hz_fehlt.UseVisualStyleBackColor = False
        '
        'B_Hz_Klord
        '
        Me.B_Hz_Klord.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_Klord.Location = New System.Drawing.Point(272, 13)
        Me.B_Hz_Klord.Name = "B_Hz_Klord"
        Me.B_Hz_Klord.Size = New System.Drawing.Size(87, 20)
        Me.B_Hz_Klord.TabIndex = 33
        Me.B_Hz_Klord.Text = "Kleider ordnen"
        Me.B_Hz_Klord.UseVisualStyleBackColor = False
        '
        'B_Hz_Str
        '
        Me.B_Hz_Str.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_Str.Location = New System.Drawing.Point(180, 13)
        Me.B_Hz_Str.Name = "B_Hz_Str"
        Me.B_Hz_Str.Size = New System.Drawing.Size(83, 20)
        Me.B_Hz_Str.TabIndex = 32
        Me.B_Hz_Str.Text = "Strafe ausspr."
        Me.B_Hz_Str.UseVisualStyleBackColor = False
        '
        'B_Hz_Beh
        '
        Me.B_Hz_Beh.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_Beh.Location = New System.Drawing.Point(180, 73)
        Me.B_Hz_Beh.Name = "B_Hz_Beh"
        Me.B_Hz_Beh.Size = New System.Drawing.Size(83, 20)
        Me.B_Hz_Beh.TabIndex = 31
        Me.B_Hz_Beh.Text = "Behandlung"
        Me.B_Hz_Beh.UseVisualStyleBackColor = False
        '
        'B_Hz_Unt
        '
        Me.B_Hz_Unt.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_Unt.Location = New System.Drawing.Point(180, 53)
        Me.B_Hz_Unt.Name = "B_Hz_Unt"
        Me.B_Hz_Unt.Size = New System.Drawing.Size(83, 20)
        Me.B_Hz_Unt.TabIndex = 30
        Me.B_Hz_Unt.Text = "Untersuchung"
        Me.B_Hz_Unt.UseVisualStyleBackColor = False
        '
        'B_Hz_Arzt
        '
        Me.B_Hz_Arzt.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_Arzt.Location = New System.Drawing.Point(180, 33)
        Me.B_Hz_Arzt.Name = "B_Hz_Arzt"
        Me.B_Hz_Arzt.Size = New System.Drawing.Size(83, 20)
        Me.B_Hz_Arzt.TabIndex = 29
        Me.B_Hz_Arzt.Text = "Arzt rufen"
        Me.B_Hz_Arzt.UseVisualStyleBackColor = False
        '
        'B_Hz_ung
        '
        Me.B_Hz_ung.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_ung.Location = New System.Drawing.Point(114, 53)
        Me.B_Hz_ung.Name = "B_Hz_ung"
        Me.B_Hz_ung.Size = New System.Drawing.Size(58, 20)
        Me.B_Hz_ung.TabIndex = 28
        Me.B_Hz_ung.Text = "ungültig"
        Me.B_Hz_ung.UseVisualStyleBackColor = False
        '
        'B_Hz_T
        '
        Me.B_Hz_T.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_T.Location = New System.Drawing.Point(60, 33)
        Me.B_Hz_T.Name = "B_Hz_T"
        Me.B_Hz_T.Size = New System.Drawing.Size(45, 20)
        Me.B_Hz_T.TabIndex = 27
        Me.B_Hz_T.Text = "Tok"
        Me.B_Hz_T.UseVisualStyleBackColor = False
        '
        'B_Hz_M
        '
        Me.B_Hz_M.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_M.Location = New System.Drawing.Point(60, 53)
        Me.B_Hz_M.Name = "B_Hz_M"
        Me.B_Hz_M.Size = New System.Drawing.Size(45, 20)
        Me.B_Hz_M.TabIndex = 26
        Me.B_Hz_M.Text = "Matte"
        Me.B_Hz_M.UseVisualStyleBackColor = False
        '
        'B_Hz_Y
        '
        Me.B_Hz_Y.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_Y.Location = New System.Drawing.Point(6, 33)
        Me.B_Hz_Y.Name = "B_Hz_Y"
        Me.B_Hz_Y.Size = New System.Drawing.Size(45, 20)
        Me.B_Hz_Y.TabIndex = 25
        Me.B_Hz_Y.Text = "Yuko"
        Me.B_Hz_Y.UseVisualStyleBackColor = False
        '
        'B_Hz_W
        '
        Me.B_Hz_W.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_W.Location = New System.Drawing.Point(6, 53)
        Me.B_Hz_W.Name = "B_Hz_W"
        Me.B_Hz_W.Size = New System.Drawing.Size(45, 20)
        Me.B_Hz_W.TabIndex = 24
        Me.B_Hz_W.Text = "Waza"
        Me.B_Hz_W.UseVisualStyleBackColor = False
        '
        'B_Hz_I
        '
        Me.B_Hz_I.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_I.Location = New System.Drawing.Point(6, 73)
        Me.B_Hz_I.Name = "B_Hz_I"
        Me.B_Hz_I.Size = New System.Drawing.Size(45, 20)
        Me.B_Hz_I.TabIndex = 23
        Me.B_Hz_I.Text = "Ippon "
        Me.B_Hz_I.UseVisualStyleBackColor = False
        '
        'B_Hz_IN
        '
        Me.B_Hz_IN.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_IN.Location = New System.Drawing.Point(114, 33)
        Me.B_Hz_IN.Name = "B_Hz_IN"
        Me.B_Hz_IN.Size = New System.Drawing.Size(58, 20)
        Me.B_Hz_IN.TabIndex = 22
        Me.B_Hz_IN.Text = "innen"
        Me.B_Hz_IN.UseVisualStyleBackColor = False
        '
        'B_Hz_AUS
        '
        Me.B_Hz_AUS.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_AUS.Location = New System.Drawing.Point(114, 13)
        Me.B_Hz_AUS.Name = "B_Hz_AUS"
        Me.B_Hz_AUS.Size = New System.Drawing.Size(58, 20)
        Me.B_Hz_AUS.TabIndex = 21
        Me.B_Hz_AUS.Text = "aussen"
        Me.B_Hz_AUS.UseVisualStyleBackColor = False
        '
        'B_Hz_Kor
        '
        Me.B_Hz_Kor.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_Kor.Location = New System.Drawing.Point(114, 73)
        Me.B_Hz_Kor.Name = "B_Hz_Kor"
        Me.B_Hz_Kor.Size = New System.Drawing.Size(58, 20)
        Me.B_Hz_Kor.TabIndex = 20
        Me.B_Hz_Kor.Text = "Korrektur"
        Me.B_Hz_Kor.UseVisualStyleBackColor = False
        '
        'B_Hz_WaI
        '
        Me.B_Hz_WaI.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_WaI.Location = New System.Drawing.Point(272, 33)
        Me.B_Hz_WaI.Name = "B_Hz_WaI"
        Me.B_Hz_WaI.Size = New System.Drawing.Size(87, 20)
        Me.B_Hz_WaI.TabIndex = 19
        Me.B_Hz_WaI.Text = "W awazete I"
        Me.B_Hz_WaI.UseVisualStyleBackColor = False
        '
        'B_Hz_O
        '
        Me.B_Hz_O.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_O.Location = New System.Drawing.Point(60, 13)
        Me.B_Hz_O.Name = "B_Hz_O"
        Me.B_Hz_O.Size = New System.Drawing.Size(45, 20)
        Me.B_Hz_O.TabIndex = 18
        Me.B_Hz_O.Text = "Osae"
        Me.B_Hz_O.UseVisualStyleBackColor = False
        '
        'B_Hz_K
        '
        Me.B_Hz_K.BackColor = System.Drawing.Color.Silver
        Me.B_Hz_K.Location = New System.Drawing.Point(6, 13)
        Me.B_Hz_K.Name = "B_Hz_K"
        Me.B_Hz_K.Size = New System.Drawing.Size(45, 20)
        Me.B_Hz_K.TabIndex = 17
        Me.B_Hz_K.Text = "Koka"
        Me.B_Hz_K.UseVisualStyleBackColor = False
        '
        'GB_Sonst
        '
        Me.GB_Sonst.Controls.Add(Me.B_H)
        Me.GB_Sonst.Controls.Add(Me.B_GS)
        Me.GB_Sonst.Controls.Add(Me.B_Hantei_w)
        Me.GB_Sonst.Controls.Add(Me.B_Hantei_r)
        Me.GB_Sonst.Controls.Add(Me.B_aussen)
        Me.GB_Sonst.Controls.Add(Me.B_innen)
        Me.GB_Sonst.Controls.Add(Me.B_Form)
        Me.GB_Sonst.Controls.Add(Me.B_Aufg)
        Me.GB_Sonst.Controls.Add(Me.B_Wgr)
        Me.GB_Sonst.Controls.Add(Me.B_Armh)
        Me.GB_Sonst.Location = New System.Drawing.Point(425, 4)
        Me.GB_Sonst.Name = "GB_Sonst"
        Me.GB_Sonst.Size = New System.Drawing.Size(198, 93)
        Me.GB_Sonst.TabIndex = 4
        Me.GB_Sonst.TabStop = False
        Me.GB_Sonst.Text = "Sonstiges"
        '
        'B_H
        '
        Me.B_H.BackColor = System.Drawing.Color.Silver
        Me.B_H.Location = New System.Drawing.Point(7, 70)
        Me.B_H.Name = "B_H"
        Me.B_H.Size = New System.Drawing.Size(25, 20)
        Me.B_H.TabIndex = 25
        Me.B_H.Text = "H"
        Me.B_H.UseVisualStyleBackColor = False
        '
        'B_GS
        '
        Me.B_GS.BackColor = System.Drawing.Color.Silver
        Me.B_GS.Location = New System.Drawing.Point(33, 70)
        Me.B_GS.Name = "B_GS"
        Me.B_GS.Size = New System.Drawing.Size(75, 20)
        Me.B_GS.TabIndex = 24
        Me.B_GS.Text = "Goldenscore"
        Me.B_GS.UseVisualStyleBackColor = False
        '
        'B_Hantei_w
        '
        Me.B_Hantei_w.BackColor = System.Drawing.Color.White
        Me.B_Hantei_w.Location = New System.Drawing.Point(152, 70)
        Me.B_Hantei_w.Name = "B_Hantei_w"
        Me.B_Hantei_w.Size = New System.Drawing.Size(37, 20)
        Me.B_Hantei_w.TabIndex = 23
        Me.B_Hantei_w.Text = "KE"
        Me.B_Hantei_w.UseVisualStyleBackColor = False
        '
        'B_Hantei_r
        '
        Me.B_Hantei_r.BackColor = System.Drawing.Color.Red
        Me.B_Hantei_r.Location = New System.Drawing.Point(114, 70)
        Me.B_Hantei_r.Name = "B_Hantei_r"
        Me.B_Hantei_r.Size = New System.Drawing.Size(37, 20)
        Me.B_Hantei_r.TabIndex = 22
        Me.B_Hantei_r.Text = "KE"
        Me.B_Hantei_r.UseVisualStyleBackColor = False
        '
        'B_aussen
        '
        Me.B_aussen.BackColor = System.Drawing.Color.Silver
        Me.B_aussen.Location = New System.Drawing.Point(114, 51)
        Me.B_aussen.Name = "B_aussen"
        Me.B_aussen.Size = New System.Drawing.Size(75, 20)
        Me.B_aussen.TabIndex = 21
        Me.B_aussen.Text = "außerhalb"
        Me.B_aussen.UseVisualStyleBackColor = False
        '
        'B_innen
        '
        Me.B_innen.BackColor = System.Drawing.Color.Silver
        Me.B_innen.Location = New System.Drawing.Point(113, 32)
        Me.B_innen.Name = "B_innen"
        Me.B_innen.Size = New System.Drawing.Size(75, 20)
        Me.B_innen.TabIndex = 20
        Me.B_innen.Text = "innerhalb"
        Me.B_innen.UseVisualStyleBackColor = False
        '
        'B_Form
        '
        Me.B_Form.BackColor = System.Drawing.Color.Silver
        Me.B_Form.Location = New System.Drawing.Point(113, 13)
        Me.B_Form.Name = "B_Form"
        Me.B_Form.Size = New System.Drawing.Size(75, 20)
        Me.B_Form.TabIndex = 19
        Me.B_Form.Text = "Form"
        Me.B_Form.UseVisualStyleBackColor = False
        '
        'B_Aufg
        '
        Me.B_Aufg.BackColor = System.Drawing.Color.Silver
        Me.B_Aufg.Location = New System.Drawing.Point(7, 51)
        Me.B_Aufg.Name = "B_Aufg"
        Me.B_Aufg.Size = New System.Drawing.Size(101, 20)
        Me.B_Aufg.TabIndex = 18
        Me.B_Aufg.Text = "Aufgabe"
        Me.B_Aufg.UseVisualStyleBackColor = False
        '
        'B_Wgr
        '
        Me.B_Wgr.BackColor = System.Drawing.Color.Silver
        Me.B_Wgr.Location = New System.Drawing.Point(7, 32)
        Me.B_Wgr.Name = "B_Wgr"
        Me.B_Wgr.Size = New System.Drawing.Size(99, 20)
        Me.B_Wgr.TabIndex = 17
        Me.B_Wgr.Text = "Würgegriff"
        Me.B_Wgr.UseVisualStyleBackColor = False
        '
        'B_Armh
        '
        Me.B_Armh.BackColor = System.Drawing.Color.Silver
        Me.B_Armh.Location = New System.Drawing.Point(7, 13)
        Me.B_Armh.Name = "B_Armh"
        Me.B_Armh.Size = New System.Drawing.Size(99, 20)
        Me.B_Armh.TabIndex = 16
        Me.B_Armh.Text = "Armhebel"
        Me.B_Armh.UseVisualStyleBackColor = False
        '
        'B_OK_Beob
        '
        Me.B_OK_Beob.BackColor = System.Drawing.Color.Lime
        Me.B_OK_Beob.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_OK_Beob.Location = New System.Drawing.Point(4, 218)
        Me.B_OK_Beob.Name = "B_OK_Beob"
        Me.B_OK_Beob.Size = New System.Drawing.Size(120, 48)
        Me.B_OK_Beob.TabIndex = 5
        Me.B_OK_Beob.Text = "OK"
        Me.B_OK_Beob.UseVisualStyleBackColor = False
        '
        'B_FALSCH_Beob
        '
        Me.B_FALSCH_Beob.BackColor = System.Drawing.Color.Red
        Me.B_FALSCH_Beob.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_FALSCH_Beob.Location = New System.Drawing.Point(130, 218)
        Me.B_FALSCH_Beob.Name = "B_FALSCH_Beob"
        Me.B_FALSCH_Beob.Size = New System.Drawing.Size(120, 48)
        Me.B_FALSCH_Beob.TabIndex = 6
        Me.B_FALSCH_Beob.Text = "FALSCH"
        Me.B_FALSCH_Beob.UseVisualStyleBackColor = False
        '
        'B_Mat
        '
        Me.B_Mat.BackColor = System.Drawing.Color.Silver
        Me.B_Mat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Mat.Location = New System.Drawing.Point(153, 126)
        Me.B_Mat.Name = "B_Mat"
        Me.B_Mat.Size = New System.Drawing.Size(65, 30)
        Me.B_Mat.TabIndex = 7
        Me.B_Mat.Text = "Matte"
        Me.B_Mat.UseVisualStyleBackColor = False
        '
        'B_N
        '
        Me.B_N.BackColor = System.Drawing.Color.Silver
        Me.B_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_N.Location = New System.Drawing.Point(153, 158)
        Me.B_N.Name = "B_N"
        Me.B_N.Size = New System.Drawing.Size(65, 30)
        Me.B_N.TabIndex = 8
        Me.B_N.Text = "Nichts"
        Me.B_N.UseVisualStyleBackColor = False
        '
        'B_Griff
        '
        Me.B_Griff.BackColor = System.Drawing.Color.Silver
        Me.B_Griff.Location = New System.Drawing.Point(6, 9)
        Me.B_Griff.Name = "B_Griff"
        Me.B_Griff.Size = New System.Drawing.Size(75, 20)
        Me.B_Griff.TabIndex = 9
        Me.B_Griff.Text = "Griff"
        Me.B_Griff.UseVisualStyleBackColor = False
        '
        'B_Rolle
        '
        Me.B_Rolle.BackColor = System.Drawing.Color.Silver
        Me.B_Rolle.Location = New System.Drawing.Point(6, 28)
        Me.B_Rolle.Name = "B_Rolle"
        Me.B_Rolle.Size = New System.Drawing.Size(75, 20)
        Me.B_Rolle.TabIndex = 13
        Me.B_Rolle.Text = "Rolle"
        Me.B_Rolle.UseVisualStyleBackColor = False
        '
        'B_def
        '
        Me.B_def.BackColor = System.Drawing.Color.Silver
        Me.B_def.Location = New System.Drawing.Point(6, 47)
        Me.B_def.Name = "B_def"
        Me.B_def.Size = New System.Drawing.Size(75, 20)
        Me.B_def.TabIndex = 14
        Me.B_def.Text = "defensiv"
        Me.B_def.UseVisualStyleBackColor = False
        '
        'B_MR
        '
        Me.B_MR.BackColor = System.Drawing.Color.Silver
        Me.B_MR.Location = New System.Drawing.Point(6, 66)
        Me.B_MR.Name = "B_MR"
        Me.B_MR.Size = New System.Drawing.Size(75, 20)
        Me.B_MR.TabIndex = 10
        Me.B_MR.Text = "Mattenrand"
        Me.B_MR.UseVisualStyleBackColor = False
        '
        'B_Sonst
        '
        Me.B_Sonst.BackColor = System.Drawing.Color.Silver
        Me.B_Sonst.Location = New System.Drawing.Point(87, 66)
        Me.B_Sonst.Name = "B_Sonst"
        Me.B_Sonst.Size = New System.Drawing.Size(75, 20)
        Me.B_Sonst.TabIndex = 16
        Me.B_Sonst.Text = "Sonstiges"
        Me.B_Sonst.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Silver
        Me.Button24.Enabled = False
        Me.Button24.Location = New System.Drawing.Point(87, 47)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 20)
        Me.Button24.TabIndex = 18
        Me.Button24.UseVisualStyleBackColor = False
        Me.Button24.Visible = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Silver
        Me.Button25.Enabled = False
        Me.Button25.Location = New System.Drawing.Point(87, 28)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 20)
        Me.Button25.TabIndex = 17
        Me.Button25.UseVisualStyleBackColor = False
        Me.Button25.Visible = False
        '
        'B_FA
        '
        Me.B_FA.BackColor = System.Drawing.Color.Silver
        Me.B_FA.Location = New System.Drawing.Point(87, 9)
        Me.B_FA.Name = "B_FA"
        Me.B_FA.Size = New System.Drawing.Size(75, 20)
        Me.B_FA.TabIndex = 15
        Me.B_FA.Text = "False Attack"
        Me.B_FA.UseVisualStyleBackColor = False
        '
        'B_Unsport
        '
        Me.B_Unsport.BackColor = System.Drawing.Color.Silver
        Me.B_Unsport.Location = New System.Drawing.Point(6, 71)
        Me.B_Unsport.Name = "B_Unsport"
        Me.B_Unsport.Size = New System.Drawing.Size(75, 20)
        Me.B_Unsport.TabIndex = 20
        Me.B_Unsport.Text = "unsportlich"
        Me.B_Unsport.UseVisualStyleBackColor = False
        '
        'B_Gr_u_G
        '
        Me.B_Gr_u_G.BackColor = System.Drawing.Color.Silver
        Me.B_Gr_u_G.Enabled = False
        Me.B_Gr_u_G.Location = New System.Drawing.Point(6, 52)
        Me.B_Gr_u_G.Name = "B_Gr_u_G"
        Me.B_Gr_u_G.Size = New System.Drawing.Size(75, 20)
        Me.B_Gr_u_G.TabIndex = 22
        Me.B_Gr_u_G.Text = "Griff u Gürtel"
        Me.B_Gr_u_G.UseVisualStyleBackColor = False
        '
        'B_Kawa
        '
        Me.B_Kawa.BackColor = System.Drawing.Color.Silver
        Me.B_Kawa.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Kawa.Location = New System.Drawing.Point(6, 33)
        Me.B_Kawa.Name = "B_Kawa"
        Me.B_Kawa.Size = New System.Drawing.Size(75, 20)
        Me.B_Kawa.TabIndex = 21
        Me.B_Kawa.Text = "Kawazu-gake"
        Me.B_Kawa.UseVisualStyleBackColor = False
        '
        'B_Div
        '
        Me.B_Div.BackColor = System.Drawing.Color.Silver
        Me.B_Div.Location = New System.Drawing.Point(6, 14)
        Me.B_Div.Name = "B_Div"
        Me.B_Div.Size = New System.Drawing.Size(75, 20)
        Me.B_Div.TabIndex = 19
        Me.B_Div.Text = "Diving"
        Me.B_Div.UseVisualStyleBackColor = False
        '
        'B_zf
        '
        Me.B_zf.BackColor = System.Drawing.Color.Silver
        Me.B_zf.Location = New System.Drawing.Point(4, 13)
        Me.B_zf.Name = "B_zf"
        Me.B_zf.Size = New System.Drawing.Size(65, 20)
        Me.B_zf.TabIndex = 12
        Me.B_zf.Text = "zu früh"
        Me.B_zf.UseVisualStyleBackColor = False
        '
        'B_zs
        '
        Me.B_zs.BackColor = System.Drawing.Color.Silver
        Me.B_zs.Location = New System.Drawing.Point(4, 33)
        Me.B_zs.Name = "B_zs"
        Me.B_zs.Size = New System.Drawing.Size(65, 20)
        Me.B_zs.TabIndex = 13
        Me.B_zs.Text = "zu spät"
        Me.B_zs.UseVisualStyleBackColor = False
        '
        'B_Handz
        '
        Me.B_Handz.BackColor = System.Drawing.Color.Silver
        Me.B_Handz.Location = New System.Drawing.Point(150, 94)
        Me.B_Handz.Name = "B_Handz"
        Me.B_Handz.Size = New System.Drawing.Size(80, 25)
        Me.B_Handz.TabIndex = 15
        Me.B_Handz.Text = "Handzeichen"
        Me.B_Handz.UseVisualStyleBackColor = False
        '
        'GB_Str_Det1
        '
        Me.GB_Str_Det1.Controls.Add(Me.Label3)
        Me.GB_Str_Det1.Controls.Add(Me.B_Griff)
        Me.GB_Str_Det1.Controls.Add(Me.B_J_Sonst)
        Me.GB_Str_Det1.Controls.Add(Me.B_J_Knie)
        Me.GB_Str_Det1.Controls.Add(Me.B_J_back)
        Me.GB_Str_Det1.Controls.Add(Me.B_FA)
        Me.GB_Str_Det1.Controls.Add(Me.B_MR)
        Me.GB_Str_Det1.Controls.Add(Me.Button24)
        Me.GB_Str_Det1.Controls.Add(Me.B_def)
        Me.GB_Str_Det1.Controls.Add(Me.Button25)
        Me.GB_Str_Det1.Controls.Add(Me.B_Sonst)
        Me.GB_Str_Det1.Controls.Add(Me.B_Rolle)
        Me.GB_Str_Det1.Location = New System.Drawing.Point(310, 109)
        Me.GB_Str_Det1.Name = "GB_Str_Det1"
        Me.GB_Str_Det1.Size = New System.Drawing.Size(303, 97)
        Me.GB_Str_Det1.TabIndex = 23
        Me.GB_Str_Det1.TabStop = False
        Me.GB_Str_Det1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(170, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Jugend"
        '
        'B_J_Sonst
        '
        Me.B_J_Sonst.BackColor = System.Drawing.Color.Silver
        Me.B_J_Sonst.Location = New System.Drawing.Point(168, 72)
        Me.B_J_Sonst.Name = "B_J_Sonst"
        Me.B_J_Sonst.Size = New System.Drawing.Size(124, 21)
        Me.B_J_Sonst.TabIndex = 15
        Me.B_J_Sonst.Text = "Sonstiges (Jugend)"
        Me.B_J_Sonst.UseVisualStyleBackColor = False
        '
        'B_J_Knie
        '
        Me.B_J_Knie.BackColor = System.Drawing.Color.Silver
        Me.B_J_Knie.Location = New System.Drawing.Point(168, 49)
        Me.B_J_Knie.Name = "B_J_Knie"
        Me.B_J_Knie.Size = New System.Drawing.Size(124, 21)
        Me.B_J_Knie.TabIndex = 15
        Me.B_J_Knie.Text = "Ansatz auf Knien"
        Me.B_J_Knie.UseVisualStyleBackColor = False
        '
        'B_J_back
        '
        Me.B_J_back.BackColor = System.Drawing.Color.Silver
        Me.B_J_back.Location = New System.Drawing.Point(168, 28)
        Me.B_J_back.Name = "B_J_back"
        Me.B_J_back.Size = New System.Drawing.Size(124, 21)
        Me.B_J_back.TabIndex = 15
        Me.B_J_back.Text = "Griff: Rücken/Nacken"
        Me.B_J_back.UseVisualStyleBackColor = False
        '
        'GB_Form
        '
        Me.GB_Form.Controls.Add(Me.B_Aufm)
        Me.GB_Form.Controls.Add(Me.B_SON)
        Me.GB_Form.Controls.Add(Me.Button5)
        Me.GB_Form.Controls.Add(Me.B_Klord)
        Me.GB_Form.Location = New System.Drawing.Point(10, 53)
        Me.GB_Form.Name = "GB_Form"
        Me.GB_Form.Size = New System.Drawing.Size(165, 66)
        Me.GB_Form.TabIndex = 46
        Me.GB_Form.TabStop = False
        Me.GB_Form.Text = "Formfehler"
        Me.GB_Form.Visible = False
        '
        'B_Aufm
        '
        Me.B_Aufm.BackColor = System.Drawing.Color.Silver
        Me.B_Aufm.Location = New System.Drawing.Point(82, 19)
        Me.B_Aufm.Name = "B_Aufm"
        Me.B_Aufm.Size = New System.Drawing.Size(75, 20)
        Me.B_Aufm.TabIndex = 22
        Me.B_Aufm.Text = "Aufmerksamk"
        Me.B_Aufm.UseVisualStyleBackColor = False
        '
        'B_SON
        '
        Me.B_SON.BackColor = System.Drawing.Color.Silver
        Me.B_SON.Location = New System.Drawing.Point(82, 37)
        Me.B_SON.Name = "B_SON"
        Me.B_SON.Size = New System.Drawing.Size(75, 20)
        Me.B_SON.TabIndex = 21
        Me.B_SON.Text = "Sonstiges"
        Me.B_SON.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.Location = New System.Drawing.Point(6, 37)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 20)
        Me.Button5.TabIndex = 20
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'B_Klord
        '
        Me.B_Klord.BackColor = System.Drawing.Color.Silver
        Me.B_Klord.Location = New System.Drawing.Point(6, 19)
        Me.B_Klord.Name = "B_Klord"
        Me.B_Klord.Size = New System.Drawing.Size(75, 20)
        Me.B_Klord.TabIndex = 19
        Me.B_Klord.Text = "Kleiderordn"
        Me.B_Klord.UseVisualStyleBackColor = False
        '
        'GB_zufrüh
        '
        Me.GB_zufrüh.Controls.Add(Me.B_zf)
        Me.GB_zufrüh.Controls.Add(Me.B_zs)
        Me.GB_zufrüh.Location = New System.Drawing.Point(345, 4)
        Me.GB_zufrüh.Name = "GB_zufrüh"
        Me.GB_zufrüh.Size = New System.Drawing.Size(75, 59)
        Me.GB_zufrüh.TabIndex = 24
        Me.GB_zufrüh.TabStop = False
        Me.GB_zufrüh.Visible = False
        '
        'B_Hgr_N
        '
        Me.B_Hgr_N.BackColor = System.Drawing.Color.Silver
        Me.B_Hgr_N.Location = New System.Drawing.Point(4, 10)
        Me.B_Hgr_N.Name = "B_Hgr_N"
        Me.B_Hgr_N.Size = New System.Drawing.Size(17, 20)
        Me.B_Hgr_N.TabIndex = 14
        Me.B_Hgr_N.Text = "N"
        Me.B_Hgr_N.UseVisualStyleBackColor = False
        '
        'GB_Str_Det2
        '
        Me.GB_Str_Det2.Controls.Add(Me.B_Judogi)
        Me.GB_Str_Det2.Controls.Add(Me.B_Div)
        Me.GB_Str_Det2.Controls.Add(Me.B_Kawa)
        Me.GB_Str_Det2.Controls.Add(Me.B_Gr_u_G)
        Me.GB_Str_Det2.Controls.Add(Me.B_Unsport)
        Me.GB_Str_Det2.Location = New System.Drawing.Point(638, 98)
        Me.GB_Str_Det2.Name = "GB_Str_Det2"
        Me.GB_Str_Det2.Size = New System.Drawing.Size(85, 117)
        Me.GB_Str_Det2.TabIndex = 25
        Me.GB_Str_Det2.TabStop = False
        Me.GB_Str_Det2.Visible = False
        '
        'B_Judogi
        '
        Me.B_Judogi.BackColor = System.Drawing.Color.Silver
        Me.B_Judogi.Location = New System.Drawing.Point(5, 91)
        Me.B_Judogi.Name = "B_Judogi"
        Me.B_Judogi.Size = New System.Drawing.Size(75, 20)
        Me.B_Judogi.TabIndex = 23
        Me.B_Judogi.Text = "Judogi"
        Me.B_Judogi.UseVisualStyleBackColor = False
        '
        'GB_Zuordnung
        '
        Me.GB_Zuordnung.BackColor = System.Drawing.Color.Silver
        Me.GB_Zuordnung.Controls.Add(Me.GB_Korr_KR)
        Me.GB_Zuordnung.Controls.Add(Me.Button2)
        Me.GB_Zuordnung.Controls.Add(Me.Button1)
        Me.GB_Zuordnung.Controls.Add(Me.TB_Kampf)
        Me.GB_Zuordnung.Controls.Add(Me.TB_Aktion)
        Me.GB_Zuordnung.Controls.Add(Me.RB_Beob_beide_AR)
        Me.GB_Zuordnung.Controls.Add(Me.GB_NächstKampf)
        Me.GB_Zuordnung.Controls.Add(Me.RB_Beob_alle_KR)
        Me.GB_Zuordnung.Controls.Add(Me.CB_Beob_AR_R)
        Me.GB_Zuordnung.Controls.Add(Me.CB_Beob_AR_L)
        Me.GB_Zuordnung.Controls.Add(Me.CB_Beob_HKR)
        Me.GB_Zuordnung.Controls.Add(Me.RB_Beob_AR_R)
        Me.GB_Zuordnung.Controls.Add(Me.RB_Beob_AR_L)
        Me.GB_Zuordnung.Controls.Add(Me.RB_Beob_HKR)
        Me.GB_Zuordnung.Location = New System.Drawing.Point(10, 270)
        Me.GB_Zuordnung.Name = "GB_Zuordnung"
        Me.GB_Zuordnung.Size = New System.Drawing.Size(527, 156)
        Me.GB_Zuordnung.TabIndex = 26
        Me.GB_Zuordnung.TabStop = False
        Me.GB_Zuordnung.Text = "Zuordnung KR - Kampfende und neues KR-Team"
        '
        'GB_Korr_KR
        '
        Me.GB_Korr_KR.BackColor = System.Drawing.Color.SandyBrown
        Me.GB_Korr_KR.Controls.Add(Me.B_Korr_KR_OK)
        Me.GB_Korr_KR.Controls.Add(Me.L_Korr_KR_ARR)
        Me.GB_Korr_KR.Controls.Add(Me.L_Korr_KR_ARL)
        Me.GB_Korr_KR.Controls.Add(Me.L_Korr_KR_HKR)
        Me.GB_Korr_KR.Controls.Add(Me.CB_Korr_KR_AR_R)
        Me.GB_Korr_KR.Controls.Add(Me.CB_Korr_KR_HKR)
        Me.GB_Korr_KR.Controls.Add(Me.CB_Korr_KR_AR_L)
        Me.GB_Korr_KR.Location = New System.Drawing.Point(4, 25)
        Me.GB_Korr_KR.Name = "GB_Korr_KR"
        Me.GB_Korr_KR.Size = New System.Drawing.Size(310, 130)
        Me.GB_Korr_KR.TabIndex = 44
        Me.GB_Korr_KR.TabStop = False
        Me.GB_Korr_KR.Text = "Korrektur der KR-Paarung"
        Me.GB_Korr_KR.Visible = False
        '
        'B_Korr_KR_OK
        '
        Me.B_Korr_KR_OK.Location = New System.Drawing.Point(210, 76)
        Me.B_Korr_KR_OK.Name = "B_Korr_KR_OK"
        Me.B_Korr_KR_OK.Size = New System.Drawing.Size(49, 23)
        Me.B_Korr_KR_OK.TabIndex = 16
        Me.B_Korr_KR_OK.Text = "OK"
        Me.B_Korr_KR_OK.UseVisualStyleBackColor = True
        '
        'L_Korr_KR_ARR
        '
        Me.L_Korr_KR_ARR.AutoSize = True
        Me.L_Korr_KR_ARR.Location = New System.Drawing.Point(6, 81)
        Me.L_Korr_KR_ARR.Name = "L_Korr_KR_ARR"
        Me.L_Korr_KR_ARR.Size = New System.Drawing.Size(54, 13)
        Me.L_Korr_KR_ARR.TabIndex = 15
        Me.L_Korr_KR_ARR.Text = "AR rechts"
        '
        'L_Korr_KR_ARL
        '
        Me.L_Korr_KR_ARL.AutoSize = True
        Me.L_Korr_KR_ARL.Location = New System.Drawing.Point(6, 56)
        Me.L_Korr_KR_ARL.Name = "L_Korr_KR_ARL"
        Me.L_Korr_KR_ARL.Size = New System.Drawing.Size(46, 13)
        Me.L_Korr_KR_ARL.TabIndex = 14
        Me.L_Korr_KR_ARL.Text = "AR links"
        '
        'L_Korr_KR_HKR
        '
        Me.L_Korr_KR_HKR.AutoSize = True
        Me.L_Korr_KR_HKR.Location = New System.Drawing.Point(6, 31)
        Me.L_Korr_KR_HKR.Name = "L_Korr_KR_HKR"
        Me.L_Korr_KR_HKR.Size = New System.Drawing.Size(30, 13)
        Me.L_Korr_KR_HKR.TabIndex = 13
        Me.L_Korr_KR_HKR.Text = "HKR"
        '
        'CB_Korr_KR_AR_R
        '
        Me.CB_Korr_KR_AR_R.FormattingEnabled = True
        Me.CB_Korr_KR_AR_R.Location = New System.Drawing.Point(68, 78)
        Me.CB_Korr_KR_AR_R.Name = "CB_Korr_KR_AR_R"
        Me.CB_Korr_KR_AR_R.Size = New System.Drawing.Size(120, 21)
        Me.CB_Korr_KR_AR_R.TabIndex = 12
        '
        'CB_Korr_KR_HKR
        '
        Me.CB_Korr_KR_HKR.FormattingEnabled = True
        Me.CB_Korr_KR_HKR.Location = New System.Drawing.Point(68, 28)
        Me.CB_Korr_KR_HKR.Name = "CB_Korr_KR_HKR"
        Me.CB_Korr_KR_HKR.Size = New System.Drawing.Size(120, 21)
        Me.CB_Korr_KR_HKR.TabIndex = 10
        '
        'CB_Korr_KR_AR_L
        '
        Me.CB_Korr_KR_AR_L.FormattingEnabled = True
        Me.CB_Korr_KR_AR_L.Location = New System.Drawing.Point(68, 53)
        Me.CB_Korr_KR_AR_L.Name = "CB_Korr_KR_AR_L"
        Me.CB_Korr_KR_AR_L.Size = New System.Drawing.Size(120, 21)
        Me.CB_Korr_KR_AR_L.TabIndex = 11
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.pfeil
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(102, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 50)
        Me.Button2.TabIndex = 11
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.pfeil
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(253, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 74)
        Me.Button1.TabIndex = 11
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TB_Kampf
        '
        Me.TB_Kampf.Location = New System.Drawing.Point(207, 128)
        Me.TB_Kampf.Name = "TB_Kampf"
        Me.TB_Kampf.Size = New System.Drawing.Size(51, 20)
        Me.TB_Kampf.TabIndex = 10
        '
        'TB_Aktion
        '
        Me.TB_Aktion.Location = New System.Drawing.Point(264, 128)
        Me.TB_Aktion.Name = "TB_Aktion"
        Me.TB_Aktion.Size = New System.Drawing.Size(51, 20)
        Me.TB_Aktion.TabIndex = 9
        '
        'RB_Beob_beide_AR
        '
        Me.RB_Beob_beide_AR.AutoSize = True
        Me.RB_Beob_beide_AR.Location = New System.Drawing.Point(10, 107)
        Me.RB_Beob_beide_AR.Name = "RB_Beob_beide_AR"
        Me.RB_Beob_beide_AR.Size = New System.Drawing.Size(69, 17)
        Me.RB_Beob_beide_AR.TabIndex = 8
        Me.RB_Beob_beide_AR.Text = "beide AR"
        Me.RB_Beob_beide_AR.UseVisualStyleBackColor = True
        '
        'GB_NächstKampf
        '
        Me.GB_NächstKampf.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GB_NächstKampf.Controls.Add(Me.B_Start_KR)
        Me.GB_NächstKampf.Controls.Add(Me.L_DP)
        Me.GB_NächstKampf.Controls.Add(Me.L_Schwkgrad)
        Me.GB_NächstKampf.Controls.Add(Me.TB_SEK)
        Me.GB_NächstKampf.Controls.Add(Me.TB_MIN)
        Me.GB_NächstKampf.Controls.Add(Me.B_nächstK)
        Me.GB_NächstKampf.Controls.Add(Me.L_Zeit)
        Me.GB_NächstKampf.Controls.Add(Me.RB_SK)
        Me.GB_NächstKampf.Controls.Add(Me.RB_NK)
        Me.GB_NächstKampf.Controls.Add(Me.RB_LK)
        Me.GB_NächstKampf.Location = New System.Drawing.Point(321, 27)
        Me.GB_NächstKampf.Name = "GB_NächstKampf"
        Me.GB_NächstKampf.Size = New System.Drawing.Size(200, 121)
        Me.GB_NächstKampf.TabIndex = 7
        Me.GB_NächstKampf.TabStop = False
        '
        'B_Start_KR
        '
        Me.B_Start_KR.BackColor = System.Drawing.Color.Gold
        Me.B_Start_KR.Location = New System.Drawing.Point(106, 64)
        Me.B_Start_KR.Name = "B_Start_KR"
        Me.B_Start_KR.Size = New System.Drawing.Size(90, 23)
        Me.B_Start_KR.TabIndex = 28
        Me.B_Start_KR.Text = "Start-KR-Team"
        Me.B_Start_KR.UseVisualStyleBackColor = False
        '
        'L_DP
        '
        Me.L_DP.AutoSize = True
        Me.L_DP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_DP.Location = New System.Drawing.Point(146, 37)
        Me.L_DP.Name = "L_DP"
        Me.L_DP.Size = New System.Drawing.Size(12, 16)
        Me.L_DP.TabIndex = 27
        Me.L_DP.Text = ":"
        '
        'L_Schwkgrad
        '
        Me.L_Schwkgrad.AutoSize = True
        Me.L_Schwkgrad.Location = New System.Drawing.Point(3, 22)
        Me.L_Schwkgrad.Name = "L_Schwkgrad"
        Me.L_Schwkgrad.Size = New System.Drawing.Size(96, 13)
        Me.L_Schwkgrad.TabIndex = 7
        Me.L_Schwkgrad.Text = "Schwierigkeitsgrad"
        '
        'TB_SEK
        '
        Me.TB_SEK.Location = New System.Drawing.Point(157, 35)
        Me.TB_SEK.Name = "TB_SEK"
        Me.TB_SEK.Size = New System.Drawing.Size(25, 20)
        Me.TB_SEK.TabIndex = 6
        Me.TB_SEK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_MIN
        '
        Me.TB_MIN.Location = New System.Drawing.Point(130, 36)
        Me.TB_MIN.Name = "TB_MIN"
        Me.TB_MIN.Size = New System.Drawing.Size(20, 20)
        Me.TB_MIN.TabIndex = 5
        Me.TB_MIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_nächstK
        '
        Me.B_nächstK.Location = New System.Drawing.Point(106, 92)
        Me.B_nächstK.Name = "B_nächstK"
        Me.B_nächstK.Size = New System.Drawing.Size(90, 23)
        Me.B_nächstK.TabIndex = 4
        Me.B_nächstK.Text = "nächster Kampf"
        Me.B_nächstK.UseVisualStyleBackColor = True
        '
        'L_Zeit
        '
        Me.L_Zeit.AutoSize = True
        Me.L_Zeit.Location = New System.Drawing.Point(129, 16)
        Me.L_Zeit.Name = "L_Zeit"
        Me.L_Zeit.Size = New System.Drawing.Size(53, 13)
        Me.L_Zeit.TabIndex = 3
        Me.L_Zeit.Text = "Kampfzeit"
        '
        'RB_SK
        '
        Me.RB_SK.AutoSize = True
        Me.RB_SK.Location = New System.Drawing.Point(15, 92)
        Me.RB_SK.Name = "RB_SK"
        Me.RB_SK.Size = New System.Drawing.Size(59, 17)
        Me.RB_SK.TabIndex = 2
        Me.RB_SK.TabStop = True
        Me.RB_SK.Text = "schwer"
        Me.RB_SK.UseVisualStyleBackColor = True
        '
        'RB_NK
        '
        Me.RB_NK.AutoSize = True
        Me.RB_NK.Checked = True
        Me.RB_NK.Location = New System.Drawing.Point(15, 67)
        Me.RB_NK.Name = "RB_NK"
        Me.RB_NK.Size = New System.Drawing.Size(56, 17)
        Me.RB_NK.TabIndex = 1
        Me.RB_NK.TabStop = True
        Me.RB_NK.Text = "normal"
        Me.RB_NK.UseVisualStyleBackColor = True
        '
        'RB_LK
        '
        Me.RB_LK.AutoSize = True
        Me.RB_LK.Location = New System.Drawing.Point(15, 42)
        Me.RB_LK.Name = "RB_LK"
        Me.RB_LK.Size = New System.Drawing.Size(50, 17)
        Me.RB_LK.TabIndex = 0
        Me.RB_LK.TabStop = True
        Me.RB_LK.Text = "leicht"
        Me.RB_LK.UseVisualStyleBackColor = True
        '
        'RB_Beob_alle_KR
        '
        Me.RB_Beob_alle_KR.AutoSize = True
        Me.RB_Beob_alle_KR.Enabled = False
        Me.RB_Beob_alle_KR.Location = New System.Drawing.Point(10, 131)
        Me.RB_Beob_alle_KR.Name = "RB_Beob_alle_KR"
        Me.RB_Beob_alle_KR.Size = New System.Drawing.Size(59, 17)
        Me.RB_Beob_alle_KR.TabIndex = 6
        Me.RB_Beob_alle_KR.Text = "alle KR"
        Me.RB_Beob_alle_KR.UseVisualStyleBackColor = True
        Me.RB_Beob_alle_KR.Visible = False
        '
        'CB_Beob_AR_R
        '
        Me.CB_Beob_AR_R.FormattingEnabled = True
        Me.CB_Beob_AR_R.Location = New System.Drawing.Point(130, 80)
        Me.CB_Beob_AR_R.Name = "CB_Beob_AR_R"
        Me.CB_Beob_AR_R.Size = New System.Drawing.Size(120, 21)
        Me.CB_Beob_AR_R.TabIndex = 5
        '
        'CB_Beob_AR_L
        '
        Me.CB_Beob_AR_L.FormattingEnabled = True
        Me.CB_Beob_AR_L.Location = New System.Drawing.Point(130, 55)
        Me.CB_Beob_AR_L.Name = "CB_Beob_AR_L"
        Me.CB_Beob_AR_L.Size = New System.Drawing.Size(120, 21)
        Me.CB_Beob_AR_L.TabIndex = 4
        '
        'CB_Beob_HKR
        '
        Me.CB_Beob_HKR.FormattingEnabled = True
        Me.CB_Beob_HKR.Location = New System.Drawing.Point(130, 30)
        Me.CB_Beob_HKR.Name = "CB_Beob_HKR"
        Me.CB_Beob_HKR.Size = New System.Drawing.Size(120, 21)
        Me.CB_Beob_HKR.TabIndex = 3
        '
        'RB_Beob_AR_R
        '
        Me.RB_Beob_AR_R.AutoSize = True
        Me.RB_Beob_AR_R.Location = New System.Drawing.Point(10, 80)
        Me.RB_Beob_AR_R.Name = "RB_Beob_AR_R"
        Me.RB_Beob_AR_R.Size = New System.Drawing.Size(72, 17)
        Me.RB_Beob_AR_R.TabIndex = 2
        Me.RB_Beob_AR_R.Text = "AR rechts"
        Me.RB_Beob_AR_R.UseVisualStyleBackColor = True
        '
        'RB_Beob_AR_L
        '
        Me.RB_Beob_AR_L.AutoSize = True
        Me.RB_Beob_AR_L.Location = New System.Drawing.Point(10, 55)
        Me.RB_Beob_AR_L.Name = "RB_Beob_AR_L"
        Me.RB_Beob_AR_L.Size = New System.Drawing.Size(64, 17)
        Me.RB_Beob_AR_L.TabIndex = 1
        Me.RB_Beob_AR_L.Text = "AR links"
        Me.RB_Beob_AR_L.UseVisualStyleBackColor = True
        '
        'RB_Beob_HKR
        '
        Me.RB_Beob_HKR.AutoSize = True
        Me.RB_Beob_HKR.Checked = True
        Me.RB_Beob_HKR.Location = New System.Drawing.Point(10, 30)
        Me.RB_Beob_HKR.Name = "RB_Beob_HKR"
        Me.RB_Beob_HKR.Size = New System.Drawing.Size(48, 17)
        Me.RB_Beob_HKR.TabIndex = 0
        Me.RB_Beob_HKR.TabStop = True
        Me.RB_Beob_HKR.Text = "HKR"
        Me.RB_Beob_HKR.UseVisualStyleBackColor = True
        '
        'GB_Stopuhr
        '
        Me.GB_Stopuhr.Controls.Add(Me.PB_Stopuhr)
        Me.GB_Stopuhr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Stopuhr.Location = New System.Drawing.Point(384, 206)
        Me.GB_Stopuhr.Name = "GB_Stopuhr"
        Me.GB_Stopuhr.Size = New System.Drawing.Size(296, 67)
        Me.GB_Stopuhr.TabIndex = 28
        Me.GB_Stopuhr.TabStop = False
        Me.GB_Stopuhr.Text = "manuell stoppen (Y) / (Z) oder Maus-Click"
        '
        'PB_Stopuhr
        '
        Me.PB_Stopuhr.BackColor = System.Drawing.Color.Yellow
        Me.PB_Stopuhr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB_Stopuhr.Image = My.Resources.Resources.clock_32
        Me.PB_Stopuhr.Location = New System.Drawing.Point(3, 18)
        Me.PB_Stopuhr.Name = "PB_Stopuhr"
        Me.PB_Stopuhr.Size = New System.Drawing.Size(290, 46)
        Me.PB_Stopuhr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PB_Stopuhr.TabIndex = 35
        Me.PB_Stopuhr.TabStop = False
        '
        'GB_Hgr_Zeit
        '
        Me.GB_Hgr_Zeit.Controls.Add(Me.B_Hgr_W)
        Me.GB_Hgr_Zeit.Controls.Add(Me.B_Hgr_Y)
        Me.GB_Hgr_Zeit.Controls.Add(Me.B_Hgr_K)
        Me.GB_Hgr_Zeit.Controls.Add(Me.B_Hgr_N)
        Me.GB_Hgr_Zeit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GB_Hgr_Zeit.Location = New System.Drawing.Point(347, 63)
        Me.GB_Hgr_Zeit.Name = "GB_Hgr_Zeit"
        Me.GB_Hgr_Zeit.Size = New System.Drawing.Size(70, 33)
        Me.GB_Hgr_Zeit.TabIndex = 29
        Me.GB_Hgr_Zeit.TabStop = False
        Me.GB_Hgr_Zeit.Visible = False
        '
        'B_Hgr_W
        '
        Me.B_Hgr_W.BackColor = System.Drawing.Color.Silver
        Me.B_Hgr_W.Location = New System.Drawing.Point(52, 10)
        Me.B_Hgr_W.Name = "B_Hgr_W"
        Me.B_Hgr_W.Size = New System.Drawing.Size(17, 20)
        Me.B_Hgr_W.TabIndex = 17
        Me.B_Hgr_W.Text = "W"
        Me.B_Hgr_W.UseVisualStyleBackColor = False
        '
        'B_Hgr_Y
        '
        Me.B_Hgr_Y.BackColor = System.Drawing.Color.Silver
        Me.B_Hgr_Y.Location = New System.Drawing.Point(36, 10)
        Me.B_Hgr_Y.Name = "B_Hgr_Y"
        Me.B_Hgr_Y.Size = New System.Drawing.Size(17, 20)
        Me.B_Hgr_Y.TabIndex = 16
        Me.B_Hgr_Y.Text = "Y"
        Me.B_Hgr_Y.UseVisualStyleBackColor = False
        '
        'B_Hgr_K
        '
        Me.B_Hgr_K.BackColor = System.Drawing.Color.Silver
        Me.B_Hgr_K.Location = New System.Drawing.Point(20, 10)
        Me.B_Hgr_K.Name = "B_Hgr_K"
        Me.B_Hgr_K.Size = New System.Drawing.Size(17, 20)
        Me.B_Hgr_K.TabIndex = 15
        Me.B_Hgr_K.Text = "K"
        Me.B_Hgr_K.UseVisualStyleBackColor = False
        '
        'GB_Verw_Vid
        '
        Me.GB_Verw_Vid.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.GB_Verw_Vid.CausesValidation = False
        Me.GB_Verw_Vid.Controls.Add(Me.TB_Bandzeit)
        Me.GB_Verw_Vid.Controls.Add(Me.TB_Band)
        Me.GB_Verw_Vid.Controls.Add(Me.ChB_Video_Auswahl)
        Me.GB_Verw_Vid.Enabled = False
        Me.GB_Verw_Vid.Location = New System.Drawing.Point(644, 56)
        Me.GB_Verw_Vid.Name = "GB_Verw_Vid"
        Me.GB_Verw_Vid.Size = New System.Drawing.Size(120, 48)
        Me.GB_Verw_Vid.TabIndex = 31
        Me.GB_Verw_Vid.TabStop = False
        Me.GB_Verw_Vid.Text = "Video"
        Me.GB_Verw_Vid.Visible = False
        '
        'TB_Bandzeit
        '
        Me.TB_Bandzeit.Location = New System.Drawing.Point(43, 21)
        Me.TB_Bandzeit.Name = "TB_Bandzeit"
        Me.TB_Bandzeit.Size = New System.Drawing.Size(45, 20)
        Me.TB_Bandzeit.TabIndex = 33
        '
        'TB_Band
        '
        Me.TB_Band.Location = New System.Drawing.Point(5, 21)
        Me.TB_Band.Name = "TB_Band"
        Me.TB_Band.Size = New System.Drawing.Size(35, 20)
        Me.TB_Band.TabIndex = 32
        '
        'ChB_Video_Auswahl
        '
        Me.ChB_Video_Auswahl.AutoSize = True
        Me.ChB_Video_Auswahl.Location = New System.Drawing.Point(99, 24)
        Me.ChB_Video_Auswahl.Name = "ChB_Video_Auswahl"
        Me.ChB_Video_Auswahl.Size = New System.Drawing.Size(15, 14)
        Me.ChB_Video_Auswahl.TabIndex = 32
        Me.ChB_Video_Auswahl.UseVisualStyleBackColor = True
        '
        'GB_aktKampf
        '
        Me.GB_aktKampf.BackColor = System.Drawing.Color.Silver
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_Aktionen)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A1)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A1)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A1)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A8)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A9)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A10)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A2)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A4)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A5)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A6)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A7)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR_A3)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A8)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A9)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A10)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A2)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A4)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A5)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A6)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A7)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL_A3)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A8)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A9)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A10)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A2)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A4)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A5)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A6)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A7)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR_A3)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARR)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_ARL)
        Me.GB_aktKampf.Controls.Add(Me.TB_aktK_HKR)
        Me.GB_aktKampf.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GB_aktKampf.Location = New System.Drawing.Point(10, 431)
        Me.GB_aktKampf.Name = "GB_aktKampf"
        Me.GB_aktKampf.Size = New System.Drawing.Size(585, 92)
        Me.GB_aktKampf.TabIndex = 33
        Me.GB_aktKampf.TabStop = False
        Me.GB_aktKampf.Text = "aktueller Kampf"
        '
        'TB_aktK_Aktionen
        '
        Me.TB_aktK_Aktionen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_Aktionen.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TB_aktK_Aktionen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_aktK_Aktionen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_Aktionen.Location = New System.Drawing.Point(31, 19)
        Me.TB_aktK_Aktionen.Name = "TB_aktK_Aktionen"
        Me.TB_aktK_Aktionen.Size = New System.Drawing.Size(552, 11)
        Me.TB_aktK_Aktionen.TabIndex = 38
        Me.TB_aktK_Aktionen.Text = "  1. Aktion         2.Aktion         3. Aktion         4. Aktion         5. Aktio" & _
            "n         6. Aktion         7. Aktion         8. Aktion         9. Aktion         10" & _
            ". Aktion"
        Me.TB_aktK_Aktionen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A1
        '
        Me.TB_aktK_ARR_A1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A1.Location = New System.Drawing.Point(33, 67)
        Me.TB_aktK_ARR_A1.Name = "TB_aktK_ARR_A1"
        Me.TB_aktK_ARR_A1.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A1.TabIndex = 37
        Me.TB_aktK_ARR_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A1
        '
        Me.TB_aktK_ARL_A1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A1.Location = New System.Drawing.Point(33, 50)
        Me.TB_aktK_ARL_A1.Name = "TB_aktK_ARL_A1"
        Me.TB_aktK_ARL_A1.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A1.TabIndex = 36
        Me.TB_aktK_ARL_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A1
        '
        Me.TB_aktK_HKR_A1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A1.BackColor = System.Drawing.SystemColors.Window
        Me.TB_aktK_HKR_A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A1.Location = New System.Drawing.Point(33, 33)
        Me.TB_aktK_HKR_A1.Name = "TB_aktK_HKR_A1"
        Me.TB_aktK_HKR_A1.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A1.TabIndex = 35
        Me.TB_aktK_HKR_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A8
        '
        Me.TB_aktK_ARR_A8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A8.Location = New System.Drawing.Point(418, 67)
        Me.TB_aktK_ARR_A8.Name = "TB_aktK_ARR_A8"
        Me.TB_aktK_ARR_A8.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A8.TabIndex = 34
        Me.TB_aktK_ARR_A8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A9
        '
        Me.TB_aktK_ARR_A9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A9.Location = New System.Drawing.Point(473, 67)
        Me.TB_aktK_ARR_A9.Name = "TB_aktK_ARR_A9"
        Me.TB_aktK_ARR_A9.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A9.TabIndex = 33
        Me.TB_aktK_ARR_A9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A10
        '
        Me.TB_aktK_ARR_A10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A10.Location = New System.Drawing.Point(528, 67)
        Me.TB_aktK_ARR_A10.Name = "TB_aktK_ARR_A10"
        Me.TB_aktK_ARR_A10.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A10.TabIndex = 32
        Me.TB_aktK_ARR_A10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A2
        '
        Me.TB_aktK_ARR_A2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A2.Location = New System.Drawing.Point(88, 67)
        Me.TB_aktK_ARR_A2.Name = "TB_aktK_ARR_A2"
        Me.TB_aktK_ARR_A2.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A2.TabIndex = 31
        Me.TB_aktK_ARR_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A4
        '
        Me.TB_aktK_ARR_A4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A4.Location = New System.Drawing.Point(198, 67)
        Me.TB_aktK_ARR_A4.Name = "TB_aktK_ARR_A4"
        Me.TB_aktK_ARR_A4.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A4.TabIndex = 30
        Me.TB_aktK_ARR_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A5
        '
        Me.TB_aktK_ARR_A5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A5.Location = New System.Drawing.Point(253, 67)
        Me.TB_aktK_ARR_A5.Name = "TB_aktK_ARR_A5"
        Me.TB_aktK_ARR_A5.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A5.TabIndex = 29
        Me.TB_aktK_ARR_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A6
        '
        Me.TB_aktK_ARR_A6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A6.Location = New System.Drawing.Point(308, 67)
        Me.TB_aktK_ARR_A6.Name = "TB_aktK_ARR_A6"
        Me.TB_aktK_ARR_A6.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A6.TabIndex = 28
        Me.TB_aktK_ARR_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A7
        '
        Me.TB_aktK_ARR_A7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A7.Location = New System.Drawing.Point(363, 67)
        Me.TB_aktK_ARR_A7.Name = "TB_aktK_ARR_A7"
        Me.TB_aktK_ARR_A7.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A7.TabIndex = 27
        Me.TB_aktK_ARR_A7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR_A3
        '
        Me.TB_aktK_ARR_A3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR_A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR_A3.Location = New System.Drawing.Point(143, 67)
        Me.TB_aktK_ARR_A3.Name = "TB_aktK_ARR_A3"
        Me.TB_aktK_ARR_A3.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARR_A3.TabIndex = 26
        Me.TB_aktK_ARR_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A8
        '
        Me.TB_aktK_ARL_A8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A8.Location = New System.Drawing.Point(418, 50)
        Me.TB_aktK_ARL_A8.Name = "TB_aktK_ARL_A8"
        Me.TB_aktK_ARL_A8.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A8.TabIndex = 25
        Me.TB_aktK_ARL_A8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A9
        '
        Me.TB_aktK_ARL_A9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A9.Location = New System.Drawing.Point(473, 50)
        Me.TB_aktK_ARL_A9.Name = "TB_aktK_ARL_A9"
        Me.TB_aktK_ARL_A9.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A9.TabIndex = 24
        Me.TB_aktK_ARL_A9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A10
        '
        Me.TB_aktK_ARL_A10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A10.Location = New System.Drawing.Point(528, 50)
        Me.TB_aktK_ARL_A10.Name = "TB_aktK_ARL_A10"
        Me.TB_aktK_ARL_A10.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A10.TabIndex = 23
        Me.TB_aktK_ARL_A10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A2
        '
        Me.TB_aktK_ARL_A2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A2.Location = New System.Drawing.Point(88, 50)
        Me.TB_aktK_ARL_A2.Name = "TB_aktK_ARL_A2"
        Me.TB_aktK_ARL_A2.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A2.TabIndex = 22
        Me.TB_aktK_ARL_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A4
        '
        Me.TB_aktK_ARL_A4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A4.Location = New System.Drawing.Point(198, 50)
        Me.TB_aktK_ARL_A4.Name = "TB_aktK_ARL_A4"
        Me.TB_aktK_ARL_A4.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A4.TabIndex = 21
        Me.TB_aktK_ARL_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A5
        '
        Me.TB_aktK_ARL_A5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A5.Location = New System.Drawing.Point(253, 50)
        Me.TB_aktK_ARL_A5.Name = "TB_aktK_ARL_A5"
        Me.TB_aktK_ARL_A5.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A5.TabIndex = 20
        Me.TB_aktK_ARL_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A6
        '
        Me.TB_aktK_ARL_A6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A6.Location = New System.Drawing.Point(308, 50)
        Me.TB_aktK_ARL_A6.Name = "TB_aktK_ARL_A6"
        Me.TB_aktK_ARL_A6.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A6.TabIndex = 19
        Me.TB_aktK_ARL_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A7
        '
        Me.TB_aktK_ARL_A7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A7.Location = New System.Drawing.Point(363, 50)
        Me.TB_aktK_ARL_A7.Name = "TB_aktK_ARL_A7"
        Me.TB_aktK_ARL_A7.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A7.TabIndex = 18
        Me.TB_aktK_ARL_A7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL_A3
        '
        Me.TB_aktK_ARL_A3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL_A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL_A3.Location = New System.Drawing.Point(143, 50)
        Me.TB_aktK_ARL_A3.Name = "TB_aktK_ARL_A3"
        Me.TB_aktK_ARL_A3.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_ARL_A3.TabIndex = 17
        Me.TB_aktK_ARL_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A8
        '
        Me.TB_aktK_HKR_A8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A8.Location = New System.Drawing.Point(418, 33)
        Me.TB_aktK_HKR_A8.Name = "TB_aktK_HKR_A8"
        Me.TB_aktK_HKR_A8.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A8.TabIndex = 16
        Me.TB_aktK_HKR_A8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A9
        '
        Me.TB_aktK_HKR_A9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A9.Location = New System.Drawing.Point(473, 33)
        Me.TB_aktK_HKR_A9.Name = "TB_aktK_HKR_A9"
        Me.TB_aktK_HKR_A9.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A9.TabIndex = 15
        Me.TB_aktK_HKR_A9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A10
        '
        Me.TB_aktK_HKR_A10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A10.Location = New System.Drawing.Point(528, 33)
        Me.TB_aktK_HKR_A10.Name = "TB_aktK_HKR_A10"
        Me.TB_aktK_HKR_A10.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A10.TabIndex = 14
        Me.TB_aktK_HKR_A10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A2
        '
        Me.TB_aktK_HKR_A2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A2.Location = New System.Drawing.Point(88, 33)
        Me.TB_aktK_HKR_A2.Name = "TB_aktK_HKR_A2"
        Me.TB_aktK_HKR_A2.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A2.TabIndex = 13
        Me.TB_aktK_HKR_A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A4
        '
        Me.TB_aktK_HKR_A4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A4.Location = New System.Drawing.Point(198, 33)
        Me.TB_aktK_HKR_A4.Name = "TB_aktK_HKR_A4"
        Me.TB_aktK_HKR_A4.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A4.TabIndex = 12
        Me.TB_aktK_HKR_A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A5
        '
        Me.TB_aktK_HKR_A5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A5.Location = New System.Drawing.Point(253, 33)
        Me.TB_aktK_HKR_A5.Name = "TB_aktK_HKR_A5"
        Me.TB_aktK_HKR_A5.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A5.TabIndex = 11
        Me.TB_aktK_HKR_A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A6
        '
        Me.TB_aktK_HKR_A6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A6.Location = New System.Drawing.Point(308, 33)
        Me.TB_aktK_HKR_A6.Name = "TB_aktK_HKR_A6"
        Me.TB_aktK_HKR_A6.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A6.TabIndex = 10
        Me.TB_aktK_HKR_A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A7
        '
        Me.TB_aktK_HKR_A7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A7.Location = New System.Drawing.Point(363, 33)
        Me.TB_aktK_HKR_A7.Name = "TB_aktK_HKR_A7"
        Me.TB_aktK_HKR_A7.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A7.TabIndex = 9
        Me.TB_aktK_HKR_A7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR_A3
        '
        Me.TB_aktK_HKR_A3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR_A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR_A3.Location = New System.Drawing.Point(143, 33)
        Me.TB_aktK_HKR_A3.Name = "TB_aktK_HKR_A3"
        Me.TB_aktK_HKR_A3.Size = New System.Drawing.Size(54, 18)
        Me.TB_aktK_HKR_A3.TabIndex = 8
        Me.TB_aktK_HKR_A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARR
        '
        Me.TB_aktK_ARR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARR.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TB_aktK_ARR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_aktK_ARR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARR.Location = New System.Drawing.Point(3, 70)
        Me.TB_aktK_ARR.Name = "TB_aktK_ARR"
        Me.TB_aktK_ARR.Size = New System.Drawing.Size(29, 11)
        Me.TB_aktK_ARR.TabIndex = 7
        Me.TB_aktK_ARR.Text = "AR r"
        Me.TB_aktK_ARR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_ARL
        '
        Me.TB_aktK_ARL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_ARL.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TB_aktK_ARL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_aktK_ARL.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_ARL.Location = New System.Drawing.Point(3, 53)
        Me.TB_aktK_ARL.Name = "TB_aktK_ARL"
        Me.TB_aktK_ARL.Size = New System.Drawing.Size(29, 11)
        Me.TB_aktK_ARL.TabIndex = 6
        Me.TB_aktK_ARL.Text = "AR l"
        Me.TB_aktK_ARL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_aktK_HKR
        '
        Me.TB_aktK_HKR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_aktK_HKR.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TB_aktK_HKR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_aktK_HKR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_aktK_HKR.Location = New System.Drawing.Point(3, 36)
        Me.TB_aktK_HKR.Name = "TB_aktK_HKR"
        Me.TB_aktK_HKR.Size = New System.Drawing.Size(29, 11)
        Me.TB_aktK_HKR.TabIndex = 2
        Me.TB_aktK_HKR.Text = "HKR"
        Me.TB_aktK_HKR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_copyright5
        '
        Me.L_copyright5.AutoSize = True
        Me.L_copyright5.Location = New System.Drawing.Point(457, 539)
        Me.L_copyright5.Name = "L_copyright5"
        Me.L_copyright5.Size = New System.Drawing.Size(246, 13)
        Me.L_copyright5.TabIndex = 34
        Me.L_copyright5.Text = "Copyright by Max Beispiel und Erik Muster 2010"
        Me.L_copyright5.Visible = False
        '
        'Stoppuhr
        '
        Me.Stoppuhr.Interval = 1000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(281, 202)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Kinsa     Angriff"
        '
        'TB_Ki_R
        '
        Me.TB_Ki_R.BackColor = System.Drawing.Color.Red
        Me.TB_Ki_R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB_Ki_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Ki_R.ForeColor = System.Drawing.Color.Black
        Me.TB_Ki_R.Location = New System.Drawing.Point(279, 247)
        Me.TB_Ki_R.Name = "TB_Ki_R"
        Me.TB_Ki_R.Size = New System.Drawing.Size(37, 26)
        Me.TB_Ki_R.TabIndex = 38
        Me.TB_Ki_R.Text = "0"
        Me.TB_Ki_R.UseVisualStyleBackColor = False
        '
        'TB_Ang_R
        '
        Me.TB_Ang_R.BackColor = System.Drawing.Color.Red
        Me.TB_Ang_R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB_Ang_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Ang_R.ForeColor = System.Drawing.Color.Black
        Me.TB_Ang_R.Location = New System.Drawing.Point(322, 247)
        Me.TB_Ang_R.Name = "TB_Ang_R"
        Me.TB_Ang_R.Size = New System.Drawing.Size(37, 26)
        Me.TB_Ang_R.TabIndex = 38
        Me.TB_Ang_R.Text = "0"
        Me.TB_Ang_R.UseVisualStyleBackColor = False
        '
        'TB_Ki_W
        '
        Me.TB_Ki_W.BackColor = System.Drawing.Color.White
        Me.TB_Ki_W.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB_Ki_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Ki_W.ForeColor = System.Drawing.Color.Black
        Me.TB_Ki_W.Location = New System.Drawing.Point(279, 218)
        Me.TB_Ki_W.Name = "TB_Ki_W"
        Me.TB_Ki_W.Size = New System.Drawing.Size(37, 26)
        Me.TB_Ki_W.TabIndex = 38
        Me.TB_Ki_W.Text = "0"
        Me.TB_Ki_W.UseVisualStyleBackColor = False
        '
        'TB_Ang_W
        '
        Me.TB_Ang_W.BackColor = System.Drawing.Color.White
        Me.TB_Ang_W.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TB_Ang_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Ang_W.ForeColor = System.Drawing.Color.Black
        Me.TB_Ang_W.Location = New System.Drawing.Point(322, 218)
        Me.TB_Ang_W.Name = "TB_Ang_W"
        Me.TB_Ang_W.Size = New System.Drawing.Size(37, 26)
        Me.TB_Ang_W.TabIndex = 38
        Me.TB_Ang_W.Text = "0"
        Me.TB_Ang_W.UseVisualStyleBackColor = False
        '
        'PB_Beob_Augen
        '
        Me.PB_Beob_Augen.Image = My.Resources.Resources.Anieyes
        Me.PB_Beob_Augen.Location = New System.Drawing.Point(614, 138)
        Me.PB_Beob_Augen.Name = "PB_Beob_Augen"
        Me.PB_Beob_Augen.Size = New System.Drawing.Size(85, 41)
        Me.PB_Beob_Augen.TabIndex = 9
        Me.PB_Beob_Augen.TabStop = False
        Me.PB_Beob_Augen.Visible = False
        '
        'PB_Beob_Bild
        '
        Me.PB_Beob_Bild.Image = My.Resources.Resources.judo02
        Me.PB_Beob_Bild.Location = New System.Drawing.Point(543, 280)
        Me.PB_Beob_Bild.Name = "PB_Beob_Bild"
        Me.PB_Beob_Bild.Size = New System.Drawing.Size(160, 146)
        Me.PB_Beob_Bild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Beob_Bild.TabIndex = 27
        Me.PB_Beob_Bild.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(598, 476)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 23)
        Me.Button3.TabIndex = 39
        Me.Button3.Text = "Kämpfe"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(598, 501)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(79, 20)
        Me.NumericUpDown1.TabIndex = 40
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(682, 500)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(23, 23)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = ">"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'ChB_Lob
        '
        Me.ChB_Lob.AutoSize = True
        Me.ChB_Lob.Location = New System.Drawing.Point(46, 202)
        Me.ChB_Lob.Name = "ChB_Lob"
        Me.ChB_Lob.Size = New System.Drawing.Size(44, 17)
        Me.ChB_Lob.TabIndex = 42
        Me.ChB_Lob.Text = "Lob"
        Me.ChB_Lob.UseVisualStyleBackColor = True
        '
        'B_Korr_KR_Paarung
        '
        Me.B_Korr_KR_Paarung.Location = New System.Drawing.Point(598, 450)
        Me.B_Korr_KR_Paarung.Name = "B_Korr_KR_Paarung"
        Me.B_Korr_KR_Paarung.Size = New System.Drawing.Size(107, 23)
        Me.B_Korr_KR_Paarung.TabIndex = 43
        Me.B_Korr_KR_Paarung.Text = "KR-Paarung"
        Me.B_Korr_KR_Paarung.UseVisualStyleBackColor = True
        '
        'B_KAnsehen
        '
        Me.B_KAnsehen.Location = New System.Drawing.Point(39, 529)
        Me.B_KAnsehen.Name = "B_KAnsehen"
        Me.B_KAnsehen.Size = New System.Drawing.Size(221, 23)
        Me.B_KAnsehen.TabIndex = 44
        Me.B_KAnsehen.Text = "Kämpfe ansehen"
        Me.B_KAnsehen.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(626, 434)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Korrektur"
        '
        'Beobachtung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(711, 565)
        Me.Controls.Add(Me.GB_Form)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.B_KAnsehen)
        Me.Controls.Add(Me.B_Korr_KR_Paarung)
        Me.Controls.Add(Me.B_Handz)
        Me.Controls.Add(Me.ChB_Lob)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TB_Ang_W)
        Me.Controls.Add(Me.TB_Ki_W)
        Me.Controls.Add(Me.GB_Str_Det2)
        Me.Controls.Add(Me.TB_Ang_R)
        Me.Controls.Add(Me.TB_Ki_R)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L_copyright5)
        Me.Controls.Add(Me.GB_aktKampf)
        Me.Controls.Add(Me.GB_Verw_Vid)
        Me.Controls.Add(Me.GB_Hgr_Zeit)
        Me.Controls.Add(Me.GB_Stopuhr)
        Me.Controls.Add(Me.PB_Beob_Augen)
        Me.Controls.Add(Me.PB_Beob_Bild)
        Me.Controls.Add(Me.GB_Zuordnung)
        Me.Controls.Add(Me.GB_zufrüh)
        Me.Controls.Add(Me.GB_Str_Det1)
        Me.Controls.Add(Me.B_N)
        Me.Controls.Add(Me.B_Mat)
        Me.Controls.Add(Me.B_FALSCH_Beob)
        Me.Controls.Add(Me.B_OK_Beob)
        Me.Controls.Add(Me.GB_Sonst)
        Me.Controls.Add(Me.GB_Newaza)
        Me.Controls.Add(Me.GB_Strafen)
        Me.Controls.Add(Me.GB_Wertung)
        Me.Controls.Add(Me.GB_Vor)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 100)
        Me.Name = "Beobachtung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Beobachtung"
        Me.GB_Vor.ResumeLayout(False)
        Me.GB_Vor.PerformLayout()
        Me.GB_Wertung.ResumeLayout(False)
        Me.GB_Strafen.ResumeLayout(False)
        Me.GB_Newaza.ResumeLayout(False)
        Me.GB_Hz_Det.ResumeLayout(False)
        Me.GB_Sonst.ResumeLayout(False)
        Me.GB_Str_Det1.ResumeLayout(False)
        Me.GB_Str_Det1.PerformLayout()
        Me.GB_Form.ResumeLayout(False)
        Me.GB_zufrüh.ResumeLayout(False)
        Me.GB_Str_Det2.ResumeLayout(False)
        Me.GB_Zuordnung.ResumeLayout(False)
        Me.GB_Zuordnung.PerformLayout()
        Me.GB_Korr_KR.ResumeLayout(False)
        Me.GB_Korr_KR.PerformLayout()
        Me.GB_NächstKampf.ResumeLayout(False)
        Me.GB_NächstKampf.PerformLayout()
        Me.GB_Stopuhr.ResumeLayout(False)
        CType(Me.PB_Stopuhr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Hgr_Zeit.ResumeLayout(False)
        Me.GB_Verw_Vid.ResumeLayout(False)
        Me.GB_Verw_Vid.PerformLayout()
        Me.GB_aktKampf.ResumeLayout(False)
        Me.GB_aktKampf.PerformLayout()
        CType(Me.PB_Beob_Augen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Beob_Bild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GB_Vor As System.Windows.Forms.GroupBox
    Friend WithEvents B_LÖSCH_Vor As System.Windows.Forms.Button
    Friend WithEvents TB_Vorschau As System.Windows.Forms.TextBox
    Friend WithEvents GB_Wertung As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Strafen As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Newaza As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Sonst As System.Windows.Forms.GroupBox
    Friend WithEvents B_Kw As System.Windows.Forms.Button
    Friend WithEvents B_Kr As System.Windows.Forms.Button
    Friend WithEvents B_Yr As System.Windows.Forms.Button
    Friend WithEvents B_Yw As System.Windows.Forms.Button
    Friend WithEvents B_Ir As System.Windows.Forms.Button
    Friend WithEvents B_Ww As System.Windows.Forms.Button
    Friend WithEvents B_Iw As System.Windows.Forms.Button
    Friend WithEvents B_Wr As System.Windows.Forms.Button
    Friend WithEvents B_OK_Beob As System.Windows.Forms.Button
    Friend WithEvents B_FALSCH_Beob As System.Windows.Forms.Button
    Friend WithEvents B_Sw As System.Windows.Forms.Button
    Friend WithEvents B_Sr As System.Windows.Forms.Button
    Friend WithEvents B_Hw As System.Windows.Forms.Button
    Friend WithEvents B_Hr As System.Windows.Forms.Button
    Friend WithEvents B_Vr As System.Windows.Forms.Button
    Friend WithEvents B_Vw As System.Windows.Forms.Button
    Friend WithEvents B_Mat As System.Windows.Forms.Button
    Friend WithEvents B_Sonst As System.Windows.Forms.Button
    Friend WithEvents B_MR As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents B_def As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents B_Rolle As System.Windows.Forms.Button
    Friend WithEvents B_FA As System.Windows.Forms.Button
    Friend WithEvents B_Griff As System.Windows.Forms.Button
    Friend WithEvents B_N As System.Windows.Forms.Button
    Friend WithEvents B_Unsport As System.Windows.Forms.Button
    Friend WithEvents B_Gr_u_G As System.Windows.Forms.Button
    Friend WithEvents B_Kawa As System.Windows.Forms.Button
    Friend WithEvents B_Div As System.Windows.Forms.Button
    Friend WithEvents B_Ow As System.Windows.Forms.Button
    Friend WithEvents B_Tw As System.Windows.Forms.Button
    Friend WithEvents B_zf As System.Windows.Forms.Button
    Friend WithEvents B_zs As System.Windows.Forms.Button
    Friend WithEvents B_Tr As System.Windows.Forms.Button
    Friend WithEvents B_Or As System.Windows.Forms.Button
    Friend WithEvents B_Handz As System.Windows.Forms.Button
    Friend WithEvents B_Armh As System.Windows.Forms.Button
    Friend WithEvents GB_zufrüh As System.Windows.Forms.GroupBox
    Friend WithEvents B_aussen As System.Windows.Forms.Button
    Friend WithEvents B_innen As System.Windows.Forms.Button
    Friend WithEvents B_Form As System.Windows.Forms.Button
    Friend WithEvents B_Aufg As System.Windows.Forms.Button

    Friend WithEvents B_Wgr As System.Windows.Forms.Button
    Friend WithEvents GB_Str_Det1 As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Str_Det2 As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Zuordnung As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Beob_alle_KR As System.Windows.Forms.RadioButton
    Friend WithEvents CB_Beob_AR_R As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Beob_AR_L As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Beob_HKR As System.Windows.Forms.ComboBox
    Friend WithEvents RB_Beob_AR_R As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Beob_AR_L As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Beob_HKR As System.Windows.Forms.RadioButton
    Friend WithEvents GB_NächstKampf As System.Windows.Forms.GroupBox
    Friend WithEvents TB_SEK As System.Windows.Forms.TextBox
    Friend WithEvents TB_MIN As System.Windows.Forms.TextBox
    Friend WithEvents B_nächstK As System.Windows.Forms.Button
    Friend WithEvents L_Zeit As System.Windows.Forms.Label
    Friend WithEvents RB_SK As System.Windows.Forms.RadioButton
    Friend WithEvents RB_NK As System.Windows.Forms.RadioButton
    Friend WithEvents RB_LK As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Beob_beide_AR As System.Windows.Forms.RadioButton
    Friend WithEvents L_Schwkgrad As System.Windows.Forms.Label
    Friend WithEvents L_DP As System.Windows.Forms.Label
    Friend WithEvents PB_Beob_Augen As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Beob_Bild As System.Windows.Forms.PictureBox
    Friend WithEvents B_Hgr_N As System.Windows.Forms.Button
    Friend WithEvents GB_Stopuhr As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Hgr_Zeit As System.Windows.Forms.GroupBox
    Friend WithEvents B_Hgr_W As System.Windows.Forms.Button
    Friend WithEvents B_Hgr_Y As System.Windows.Forms.Button
    Friend WithEvents B_Hgr_K As System.Windows.Forms.Button
    Friend WithEvents GB_Hz_Det As System.Windows.Forms.GroupBox
    Friend WithEvents B_Hz_K As System.Windows.Forms.Button
    Friend WithEvents B_Hz_Y As System.Windows.Forms.Button
    Friend WithEvents B_Hz_W As System.Windows.Forms.Button
    Friend WithEvents B_Hz_I As System.Windows.Forms.Button
    Friend WithEvents B_Hz_IN As System.Windows.Forms.Button
    Friend WithEvents B_Hz_AUS As System.Windows.Forms.Button
    Friend WithEvents B_Hz_Kor As System.Windows.Forms.Button
    Friend WithEvents B_Hz_WaI As System.Windows.Forms.Button
    Friend WithEvents B_Hz_O As System.Windows.Forms.Button
    Friend WithEvents B_Hz_ung As System.Windows.Forms.Button
    Friend WithEvents B_Hz_T As System.Windows.Forms.Button
    Friend WithEvents B_Hz_M As System.Windows.Forms.Button
    Friend WithEvents B_Hz_Str As System.Windows.Forms.Button
    Friend WithEvents B_Hz_Beh As System.Windows.Forms.Button
    Friend WithEvents B_Hz_Unt As System.Windows.Forms.Button
    Friend WithEvents B_Hz_Arzt As System.Windows.Forms.Button
    Friend WithEvents B_Hz_Klord As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents B_Hz_fehlt As System.Windows.Forms.Button
    Friend WithEvents ChB_Video_Auswahl As System.Windows.Forms.CheckBox
    Friend WithEvents TB_Bandzeit As System.Windows.Forms.TextBox
    Friend WithEvents TB_Band As System.Windows.Forms.TextBox

    Friend WithEvents GB_Verw_Vid As System.Windows.Forms.GroupBox
    Friend WithEvents B_Hz_Hantei As System.Windows.Forms.Button
    Friend WithEvents B_Hantei_r As System.Windows.Forms.Button
    Friend WithEvents PB_Stopuhr As System.Windows.Forms.PictureBox
    Friend WithEvents GB_aktKampf As System.Windows.Forms.GroupBox
    Friend WithEvents TB_aktK_HKR As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A9 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_HKR_A3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A9 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A9 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARR_A1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_aktK_ARL_A1 As System.Windows.Forms.TextBox
End Class
