Partial Class Bemerkungen
    Inherits System.Windows.Forms.Form

    ' The window's layout: the referee choice, the +/- marks per criterion (KL 1-9, TF 1-3, A 1-2,
    ' H 1-4), the free text and OK, and the GB_Kämpfe grids (8 main-referee and 15 assistant rows of
    ' ten boxes) that B_Kämpfe shows over the criteria. The rows are built by Kriterium, Marke and
    ' Kästchen below. B_Soft_Ändern, B_Soft_Löschen, B_Soft_Hinzu, B_Soft_Entwurf, CheckBox1 to
    ' CheckBox22 and ChB_Video_Auswahl have no code behind them and are not placed.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GB_Kämpfe = New System.Windows.Forms.GroupBox()
        Me.GB_Soft_KL = New System.Windows.Forms.GroupBox()
        Me.GB_Soft_TF = New System.Windows.Forms.GroupBox()
        Me.GB_Soft_A = New System.Windows.Forms.GroupBox()
        Me.GB_Soft_H = New System.Windows.Forms.GroupBox()
        Me.TB_Soft_KR = New System.Windows.Forms.Label()
        Me.CB_Soft_KR = New System.Windows.Forms.ComboBox()
        Me.B_Kämpfe = New System.Windows.Forms.Button()
        Me.TB_Soft_Freitext = New System.Windows.Forms.Label()
        Me.TB_Soft_Text = New System.Windows.Forms.TextBox()
        Me.B_Soft_OK = New System.Windows.Forms.Button()
        Me.TB_Hauptkampfrichter = New System.Windows.Forms.TextBox()
        Me.TB_Außenrichter = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TB_Soft_KR
        '
        Me.TB_Soft_KR.AutoSize = True
        Me.TB_Soft_KR.Location = New System.Drawing.Point(12, 15)
        Me.TB_Soft_KR.Name = "TB_Soft_KR"
        Me.TB_Soft_KR.Text = "Kampfrichter"
        '
        'CB_Soft_KR
        '
        Me.CB_Soft_KR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Soft_KR.Location = New System.Drawing.Point(100, 12)
        Me.CB_Soft_KR.Name = "CB_Soft_KR"
        Me.CB_Soft_KR.Size = New System.Drawing.Size(200, 21)
        Me.CB_Soft_KR.TabIndex = 0
        '
        'B_Kämpfe
        '
        Me.B_Kämpfe.Location = New System.Drawing.Point(320, 10)
        Me.B_Kämpfe.Name = "B_Kämpfe"
        Me.B_Kämpfe.Size = New System.Drawing.Size(150, 23)
        Me.B_Kämpfe.TabIndex = 1
        Me.B_Kämpfe.Text = "Kämpfe"
        Me.B_Kämpfe.UseVisualStyleBackColor = True
        '
        'GB_Soft_KL
        '
        Me.GB_Soft_KL.Location = New System.Drawing.Point(12, 45)
        Me.GB_Soft_KL.Name = "GB_Soft_KL"
        Me.GB_Soft_KL.Size = New System.Drawing.Size(330, 242)
        Me.GB_Soft_KL.Text = "Kampfleitung (KL)"
        Me.TB_Soft_KL_1 = Kriterium(Me.GB_Soft_KL, 1, "KL 1")
        Me.ChB_Soft_KL_1g = Marke(Me.GB_Soft_KL, 1, "+")
        Me.ChB_Soft_KL_1r = Marke(Me.GB_Soft_KL, 1, "-")
        Me.TB_Soft_KL_2 = Kriterium(Me.GB_Soft_KL, 2, "KL 2")
        Me.ChB_Soft_KL_2g = Marke(Me.GB_Soft_KL, 2, "+")
        Me.ChB_Soft_KL_2r = Marke(Me.GB_Soft_KL, 2, "-")
        Me.TB_Soft_KL_3 = Kriterium(Me.GB_Soft_KL, 3, "KL 3")
        Me.ChB_Soft_KL_3g = Marke(Me.GB_Soft_KL, 3, "+")
        Me.ChB_Soft_KL_3r = Marke(Me.GB_Soft_KL, 3, "-")
        Me.TB_Soft_KL_4 = Kriterium(Me.GB_Soft_KL, 4, "KL 4")
        Me.ChB_Soft_KL_4g = Marke(Me.GB_Soft_KL, 4, "+")
        Me.ChB_Soft_KL_4r = Marke(Me.GB_Soft_KL, 4, "-")
        Me.TB_Soft_KL_5 = Kriterium(Me.GB_Soft_KL, 5, "KL 5")
        Me.ChB_Soft_KL_5g = Marke(Me.GB_Soft_KL, 5, "+")
        Me.ChB_Soft_KL_5r = Marke(Me.GB_Soft_KL, 5, "-")
        Me.TB_Soft_KL_6 = Kriterium(Me.GB_Soft_KL, 6, "KL 6")
        Me.ChB_Soft_KL_6g = Marke(Me.GB_Soft_KL, 6, "+")
        Me.ChB_Soft_KL_6r = Marke(Me.GB_Soft_KL, 6, "-")
        Me.TB_Soft_KL_7 = Kriterium(Me.GB_Soft_KL, 7, "KL 7")
        Me.ChB_Soft_KL_7g = Marke(Me.GB_Soft_KL, 7, "+")
        Me.ChB_Soft_KL_7r = Marke(Me.GB_Soft_KL, 7, "-")
        Me.TB_Soft_KL_8 = Kriterium(Me.GB_Soft_KL, 8, "KL 8")
        Me.ChB_Soft_KL_8g = Marke(Me.GB_Soft_KL, 8, "+")
        Me.ChB_Soft_KL_8r = Marke(Me.GB_Soft_KL, 8, "-")
        Me.TB_Soft_KL_9 = Kriterium(Me.GB_Soft_KL, 9, "KL 9")
        Me.ChB_Soft_KL_9g = Marke(Me.GB_Soft_KL, 9, "+")
        Me.ChB_Soft_KL_9r = Marke(Me.GB_Soft_KL, 9, "-")
        '
        'GB_Soft_TF
        '
        Me.GB_Soft_TF.Location = New System.Drawing.Point(12, 292)
        Me.GB_Soft_TF.Name = "GB_Soft_TF"
        Me.GB_Soft_TF.Size = New System.Drawing.Size(330, 98)
        Me.GB_Soft_TF.Text = "TF"
        Me.TB_Soft_TF_1 = Kriterium(Me.GB_Soft_TF, 1, "TF 1")
        Me.ChB_Soft_TF_1g = Marke(Me.GB_Soft_TF, 1, "+")
        Me.ChB_Soft_TF_1r = Marke(Me.GB_Soft_TF, 1, "-")
        Me.TB_Soft_TF_2 = Kriterium(Me.GB_Soft_TF, 2, "TF 2")
        Me.ChB_Soft_TF_2g = Marke(Me.GB_Soft_TF, 2, "+")
        Me.ChB_Soft_TF_2r = Marke(Me.GB_Soft_TF, 2, "-")
        Me.TB_Soft_TF_3 = Kriterium(Me.GB_Soft_TF, 3, "TF 3")
        Me.ChB_Soft_TF_3g = Marke(Me.GB_Soft_TF, 3, "+")
        Me.ChB_Soft_TF_3r = Marke(Me.GB_Soft_TF, 3, "-")
        '
        'GB_Soft_A
        '
        Me.GB_Soft_A.Location = New System.Drawing.Point(352, 45)
        Me.GB_Soft_A.Name = "GB_Soft_A"
        Me.GB_Soft_A.Size = New System.Drawing.Size(330, 74)
        Me.GB_Soft_A.Text = "Allgemeine Bewertungen (A)"
        Me.TB_Soft_A_1 = Kriterium(Me.GB_Soft_A, 1, "A 1")
        Me.ChB_Soft_A_1g = Marke(Me.GB_Soft_A, 1, "+")
        Me.ChB_Soft_A_1r = Marke(Me.GB_Soft_A, 1, "-")
        Me.TB_Soft_A_2 = Kriterium(Me.GB_Soft_A, 2, "A 2")
        Me.ChB_Soft_A_2g = Marke(Me.GB_Soft_A, 2, "+")
        Me.ChB_Soft_A_2r = Marke(Me.GB_Soft_A, 2, "-")
        '
        'GB_Soft_H
        '
        Me.GB_Soft_H.Location = New System.Drawing.Point(352, 124)
        Me.GB_Soft_H.Name = "GB_Soft_H"
        Me.GB_Soft_H.Size = New System.Drawing.Size(330, 122)
        Me.GB_Soft_H.Text = "H"
        Me.TB_Soft_H_1 = Kriterium(Me.GB_Soft_H, 1, "H 1")
        Me.ChB_Soft_H_1g = Marke(Me.GB_Soft_H, 1, "+")
        Me.ChB_Soft_H_1r = Marke(Me.GB_Soft_H, 1, "-")
        Me.TB_Soft_H_2 = Kriterium(Me.GB_Soft_H, 2, "H 2")
        Me.ChB_Soft_H_2g = Marke(Me.GB_Soft_H, 2, "+")
        Me.ChB_Soft_H_2r = Marke(Me.GB_Soft_H, 2, "-")
        Me.TB_Soft_H_3 = Kriterium(Me.GB_Soft_H, 3, "H 3")
        Me.ChB_Soft_H_3g = Marke(Me.GB_Soft_H, 3, "+")
        Me.ChB_Soft_H_3r = Marke(Me.GB_Soft_H, 3, "-")
        Me.TB_Soft_H_4 = Kriterium(Me.GB_Soft_H, 4, "H 4")
        Me.ChB_Soft_H_4g = Marke(Me.GB_Soft_H, 4, "+")
        Me.ChB_Soft_H_4r = Marke(Me.GB_Soft_H, 4, "-")
        '
        'TB_Soft_Freitext
        '
        Me.TB_Soft_Freitext.AutoSize = True
        Me.TB_Soft_Freitext.Location = New System.Drawing.Point(352, 252)
        Me.TB_Soft_Freitext.Name = "TB_Soft_Freitext"
        Me.TB_Soft_Freitext.Text = "Bemerkung"
        '
        'TB_Soft_Text
        '
        Me.TB_Soft_Text.Location = New System.Drawing.Point(352, 268)
        Me.TB_Soft_Text.Multiline = True
        Me.TB_Soft_Text.Name = "TB_Soft_Text"
        Me.TB_Soft_Text.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TB_Soft_Text.Size = New System.Drawing.Size(330, 90)
        Me.TB_Soft_Text.TabIndex = 2
        '
        'B_Soft_OK
        '
        Me.B_Soft_OK.Location = New System.Drawing.Point(607, 366)
        Me.B_Soft_OK.Name = "B_Soft_OK"
        Me.B_Soft_OK.Size = New System.Drawing.Size(75, 23)
        Me.B_Soft_OK.TabIndex = 3
        Me.B_Soft_OK.Text = "OK"
        Me.B_Soft_OK.UseVisualStyleBackColor = True
        '
        'GB_Kämpfe
        '
        Me.GB_Kämpfe.Location = New System.Drawing.Point(12, 45)
        Me.GB_Kämpfe.Name = "GB_Kämpfe"
        Me.GB_Kämpfe.Size = New System.Drawing.Size(670, 345)
        Me.GB_Kämpfe.Controls.Add(Me.TB_Hauptkampfrichter)
        Me.GB_Kämpfe.Controls.Add(Me.TB_Außenrichter)
        Me.TB_Hauptkampfrichter.Location = New System.Drawing.Point(8, 16)
        Me.TB_Hauptkampfrichter.ReadOnly = True
        Me.TB_Hauptkampfrichter.Size = New System.Drawing.Size(309, 20)
        Me.TB_Hauptkampfrichter.Text = "Hauptkampfrichter"
        Me.TB_Außenrichter.Location = New System.Drawing.Point(340, 16)
        Me.TB_Außenrichter.ReadOnly = True
        Me.TB_Außenrichter.Size = New System.Drawing.Size(309, 20)
        Me.TB_Außenrichter.Text = "Außenrichter"
        Me.TB_Kämpfe_HKR_1_1 = Kästchen(8, 1, 1)
        Me.TB_Kämpfe_HKR_1_2 = Kästchen(8, 1, 2)
        Me.TB_Kämpfe_HKR_1_3 = Kästchen(8, 1, 3)
        Me.TB_Kämpfe_HKR_1_4 = Kästchen(8, 1, 4)
        Me.TB_Kämpfe_HKR_1_5 = Kästchen(8, 1, 5)
        Me.TB_Kämpfe_HKR_1_6 = Kästchen(8, 1, 6)
        Me.TB_Kämpfe_HKR_1_7 = Kästchen(8, 1, 7)
        Me.TB_Kämpfe_HKR_1_8 = Kästchen(8, 1, 8)
        Me.TB_Kämpfe_HKR_1_9 = Kästchen(8, 1, 9)
        Me.TB_Kämpfe_HKR_1_10 = Kästchen(8, 1, 10)
        Me.TB_Kämpfe_HKR_2_1 = Kästchen(8, 2, 1)
        Me.TB_Kämpfe_HKR_2_2 = Kästchen(8, 2, 2)
        Me.TB_Kämpfe_HKR_2_3 = Kästchen(8, 2, 3)
        Me.TB_Kämpfe_HKR_2_4 = Kästchen(8, 2, 4)
        Me.TB_Kämpfe_HKR_2_5 = Kästchen(8, 2, 5)
        Me.TB_Kämpfe_HKR_2_6 = Kästchen(8, 2, 6)
        Me.TB_Kämpfe_HKR_2_7 = Kästchen(8, 2, 7)
        Me.TB_Kämpfe_HKR_2_8 = Kästchen(8, 2, 8)
        Me.TB_Kämpfe_HKR_2_9 = Kästchen(8, 2, 9)
        Me.TB_Kämpfe_HKR_2_10 = Kästchen(8, 2, 10)
        Me.TB_Kämpfe_HKR_3_1 = Kästchen(8, 3, 1)
        Me.TB_Kämpfe_HKR_3_2 = Kästchen(8, 3, 2)
        Me.TB_Kämpfe_HKR_3_3 = Kästchen(8, 3, 3)
        Me.TB_Kämpfe_HKR_3_4 = Kästchen(8, 3, 4)
        Me.TB_Kämpfe_HKR_3_5 = Kästchen(8, 3, 5)
        Me.TB_Kämpfe_HKR_3_6 = Kästchen(8, 3, 6)
        Me.TB_Kämpfe_HKR_3_7 = Kästchen(8, 3, 7)
        Me.TB_Kämpfe_HKR_3_8 = Kästchen(8, 3, 8)
        Me.TB_Kämpfe_HKR_3_9 = Kästchen(8, 3, 9)
        Me.TB_Kämpfe_HKR_3_10 = Kästchen(8, 3, 10)
        Me.TB_Kämpfe_HKR_4_1 = Kästchen(8, 4, 1)
        Me.TB_Kämpfe_HKR_4_2 = Kästchen(8, 4, 2)
        Me.TB_Kämpfe_HKR_4_3 = Kästchen(8, 4, 3)
        Me.TB_Kämpfe_HKR_4_4 = Kästchen(8, 4, 4)
        Me.TB_Kämpfe_HKR_4_5 = Kästchen(8, 4, 5)
        Me.TB_Kämpfe_HKR_4_6 = Kästchen(8, 4, 6)
        Me.TB_Kämpfe_HKR_4_7 = Kästchen(8, 4, 7)
        Me.TB_Kämpfe_HKR_4_8 = Kästchen(8, 4, 8)
        Me.TB_Kämpfe_HKR_4_9 = Kästchen(8, 4, 9)
        Me.TB_Kämpfe_HKR_4_10 = Kästchen(8, 4, 10)
        Me.TB_Kämpfe_HKR_5_1 = Kästchen(8, 5, 1)
        Me.TB_Kämpfe_HKR_5_2 = Kästchen(8, 5, 2)
        Me.TB_Kämpfe_HKR_5_3 = Kästchen(8, 5, 3)
        Me.TB_Kämpfe_HKR_5_4 = Kästchen(8, 5, 4)
        Me.TB_Kämpfe_HKR_5_5 = Kästchen(8, 5, 5)
        Me.TB_Kämpfe_HKR_5_6 = Kästchen(8, 5, 6)
        Me.TB_Kämpfe_HKR_5_7 = Kästchen(8, 5, 7)
        Me.TB_Kämpfe_HKR_5_8 = Kästchen(8, 5, 8)
        Me.TB_Kämpfe_HKR_5_9 = Kästchen(8, 5, 9)
        Me.TB_Kämpfe_HKR_5_10 = Kästchen(8, 5, 10)
        Me.TB_Kämpfe_HKR_6_1 = Kästchen(8, 6, 1)
        Me.TB_Kämpfe_HKR_6_2 = Kästchen(8, 6, 2)
        Me.TB_Kämpfe_HKR_6_3 = Kästchen(8, 6, 3)
        Me.TB_Kämpfe_HKR_6_4 = Kästchen(8, 6, 4)
        Me.TB_Kämpfe_HKR_6_5 = Kästchen(8, 6, 5)
        Me.TB_Kämpfe_HKR_6_6 = Kästchen(8, 6, 6)
        Me.TB_Kämpfe_HKR_6_7 = Kästchen(8, 6, 7)
        Me.TB_Kämpfe_HKR_6_8 = Kästchen(8, 6, 8)
        Me.TB_Kämpfe_HKR_6_9 = Kästchen(8, 6, 9)
        Me.TB_Kämpfe_HKR_6_10 = Kästchen(8, 6, 10)
        Me.TB_Kämpfe_HKR_7_1 = Kästchen(8, 7, 1)
        Me.TB_Kämpfe_HKR_7_2 = Kästchen(8, 7, 2)
        Me.TB_Kämpfe_HKR_7_3 = Kästchen(8, 7, 3)
        Me.TB_Kämpfe_HKR_7_4 = Kästchen(8, 7, 4)
        Me.TB_Kämpfe_HKR_7_5 = Kästchen(8, 7, 5)
        Me.TB_Kämpfe_HKR_7_6 = Kästchen(8, 7, 6)
        Me.TB_Kämpfe_HKR_7_7 = Kästchen(8, 7, 7)
        Me.TB_Kämpfe_HKR_7_8 = Kästchen(8, 7, 8)
        Me.TB_Kämpfe_HKR_7_9 = Kästchen(8, 7, 9)
        Me.TB_Kämpfe_HKR_7_10 = Kästchen(8, 7, 10)
        Me.TB_Kämpfe_HKR_8_1 = Kästchen(8, 8, 1)
        Me.TB_Kämpfe_HKR_8_2 = Kästchen(8, 8, 2)
        Me.TB_Kämpfe_HKR_8_3 = Kästchen(8, 8, 3)
        Me.TB_Kämpfe_HKR_8_4 = Kästchen(8, 8, 4)
        Me.TB_Kämpfe_HKR_8_5 = Kästchen(8, 8, 5)
        Me.TB_Kämpfe_HKR_8_6 = Kästchen(8, 8, 6)
        Me.TB_Kämpfe_HKR_8_7 = Kästchen(8, 8, 7)
        Me.TB_Kämpfe_HKR_8_8 = Kästchen(8, 8, 8)
        Me.TB_Kämpfe_HKR_8_9 = Kästchen(8, 8, 9)
        Me.TB_Kämpfe_HKR_8_10 = Kästchen(8, 8, 10)
        Me.TB_Kämpfe_AR_1_1 = Kästchen(340, 1, 1)
        Me.TB_Kämpfe_AR_1_2 = Kästchen(340, 1, 2)
        Me.TB_Kämpfe_AR_1_3 = Kästchen(340, 1, 3)
        Me.TB_Kämpfe_AR_1_4 = Kästchen(340, 1, 4)
        Me.TB_Kämpfe_AR_1_5 = Kästchen(340, 1, 5)
        Me.TB_Kämpfe_AR_1_6 = Kästchen(340, 1, 6)
        Me.TB_Kämpfe_AR_1_7 = Kästchen(340, 1, 7)
        Me.TB_Kämpfe_AR_1_8 = Kästchen(340, 1, 8)
        Me.TB_Kämpfe_AR_1_9 = Kästchen(340, 1, 9)
        Me.TB_Kämpfe_AR_1_10 = Kästchen(340, 1, 10)
        Me.TB_Kämpfe_AR_2_1 = Kästchen(340, 2, 1)
        Me.TB_Kämpfe_AR_2_2 = Kästchen(340, 2, 2)
        Me.TB_Kämpfe_AR_2_3 = Kästchen(340, 2, 3)
        Me.TB_Kämpfe_AR_2_4 = Kästchen(340, 2, 4)
        Me.TB_Kämpfe_AR_2_5 = Kästchen(340, 2, 5)
        Me.TB_Kämpfe_AR_2_6 = Kästchen(340, 2, 6)
        Me.TB_Kämpfe_AR_2_7 = Kästchen(340, 2, 7)
        Me.TB_Kämpfe_AR_2_8 = Kästchen(340, 2, 8)
        Me.TB_Kämpfe_AR_2_9 = Kästchen(340, 2, 9)
        Me.TB_Kämpfe_AR_2_10 = Kästchen(340, 2, 10)
        Me.TB_Kämpfe_AR_3_1 = Kästchen(340, 3, 1)
        Me.TB_Kämpfe_AR_3_2 = Kästchen(340, 3, 2)
        Me.TB_Kämpfe_AR_3_3 = Kästchen(340, 3, 3)
        Me.TB_Kämpfe_AR_3_4 = Kästchen(340, 3, 4)
        Me.TB_Kämpfe_AR_3_5 = Kästchen(340, 3, 5)
        Me.TB_Kämpfe_AR_3_6 = Kästchen(340, 3, 6)
        Me.TB_Kämpfe_AR_3_7 = Kästchen(340, 3, 7)
        Me.TB_Kämpfe_AR_3_8 = Kästchen(340, 3, 8)
        Me.TB_Kämpfe_AR_3_9 = Kästchen(340, 3, 9)
        Me.TB_Kämpfe_AR_3_10 = Kästchen(340, 3, 10)
        Me.TB_Kämpfe_AR_4_1 = Kästchen(340, 4, 1)
        Me.TB_Kämpfe_AR_4_2 = Kästchen(340, 4, 2)
        Me.TB_Kämpfe_AR_4_3 = Kästchen(340, 4, 3)
        Me.TB_Kämpfe_AR_4_4 = Kästchen(340, 4, 4)
        Me.TB_Kämpfe_AR_4_5 = Kästchen(340, 4, 5)
        Me.TB_Kämpfe_AR_4_6 = Kästchen(340, 4, 6)
        Me.TB_Kämpfe_AR_4_7 = Kästchen(340, 4, 7)
        Me.TB_Kämpfe_AR_4_8 = Kästchen(340, 4, 8)
        Me.TB_Kämpfe_AR_4_9 = Kästchen(340, 4, 9)
        Me.TB_Kämpfe_AR_4_10 = Kästchen(340, 4, 10)
        Me.TB_Kämpfe_AR_5_1 = Kästchen(340, 5, 1)
        Me.TB_Kämpfe_AR_5_2 = Kästchen(340, 5, 2)
        Me.TB_Kämpfe_AR_5_3 = Kästchen(340, 5, 3)
        Me.TB_Kämpfe_AR_5_4 = Kästchen(340, 5, 4)
        Me.TB_Kämpfe_AR_5_5 = Kästchen(340, 5, 5)
        Me.TB_Kämpfe_AR_5_6 = Kästchen(340, 5, 6)
        Me.TB_Kämpfe_AR_5_7 = Kästchen(340, 5, 7)
        Me.TB_Kämpfe_AR_5_8 = Kästchen(340, 5, 8)
        Me.TB_Kämpfe_AR_5_9 = Kästchen(340, 5, 9)
        Me.TB_Kämpfe_AR_5_10 = Kästchen(340, 5, 10)
        Me.TB_Kämpfe_AR_6_1 = Kästchen(340, 6, 1)
        Me.TB_Kämpfe_AR_6_2 = Kästchen(340, 6, 2)
        Me.TB_Kämpfe_AR_6_3 = Kästchen(340, 6, 3)
        Me.TB_Kämpfe_AR_6_4 = Kästchen(340, 6, 4)
        Me.TB_Kämpfe_AR_6_5 = Kästchen(340, 6, 5)
        Me.TB_Kämpfe_AR_6_6 = Kästchen(340, 6, 6)
        Me.TB_Kämpfe_AR_6_7 = Kästchen(340, 6, 7)
        Me.TB_Kämpfe_AR_6_8 = Kästchen(340, 6, 8)
        Me.TB_Kämpfe_AR_6_9 = Kästchen(340, 6, 9)
        Me.TB_Kämpfe_AR_6_10 = Kästchen(340, 6, 10)
        Me.TB_Kämpfe_AR_7_1 = Kästchen(340, 7, 1)
        Me.TB_Kämpfe_AR_7_2 = Kästchen(340, 7, 2)
        Me.TB_Kämpfe_AR_7_3 = Kästchen(340, 7, 3)
        Me.TB_Kämpfe_AR_7_4 = Kästchen(340, 7, 4)
        Me.TB_Kämpfe_AR_7_5 = Kästchen(340, 7, 5)
        Me.TB_Kämpfe_AR_7_6 = Kästchen(340, 7, 6)
        Me.TB_Kämpfe_AR_7_7 = Kästchen(340, 7, 7)
        Me.TB_Kämpfe_AR_7_8 = Kästchen(340, 7, 8)
        Me.TB_Kämpfe_AR_7_9 = Kästchen(340, 7, 9)
        Me.TB_Kämpfe_AR_7_10 = Kästchen(340, 7, 10)
        Me.TB_Kämpfe_AR_8_1 = Kästchen(340, 8, 1)
        Me.TB_Kämpfe_AR_8_2 = Kästchen(340, 8, 2)
        Me.TB_Kämpfe_AR_8_3 = Kästchen(340, 8, 3)
        Me.TB_Kämpfe_AR_8_4 = Kästchen(340, 8, 4)
        Me.TB_Kämpfe_AR_8_5 = Kästchen(340, 8, 5)
        Me.TB_Kämpfe_AR_8_6 = Kästchen(340, 8, 6)
        Me.TB_Kämpfe_AR_8_7 = Kästchen(340, 8, 7)
        Me.TB_Kämpfe_AR_8_8 = Kästchen(340, 8, 8)
        Me.TB_Kämpfe_AR_8_9 = Kästchen(340, 8, 9)
        Me.TB_Kämpfe_AR_8_10 = Kästchen(340, 8, 10)
        Me.TB_Kämpfe_AR_9_1 = Kästchen(340, 9, 1)
        Me.TB_Kämpfe_AR_9_2 = Kästchen(340, 9, 2)
        Me.TB_Kämpfe_AR_9_3 = Kästchen(340, 9, 3)
        Me.TB_Kämpfe_AR_9_4 = Kästchen(340, 9, 4)
        Me.TB_Kämpfe_AR_9_5 = Kästchen(340, 9, 5)
        Me.TB_Kämpfe_AR_9_6 = Kästchen(340, 9, 6)
        Me.TB_Kämpfe_AR_9_7 = Kästchen(340, 9, 7)
        Me.TB_Kämpfe_AR_9_8 = Kästchen(340, 9, 8)
        Me.TB_Kämpfe_AR_9_9 = Kästchen(340, 9, 9)
        Me.TB_Kämpfe_AR_9_10 = Kästchen(340, 9, 10)
        Me.TB_Kämpfe_AR_10_1 = Kästchen(340, 10, 1)
        Me.TB_Kämpfe_AR_10_2 = Kästchen(340, 10, 2)
        Me.TB_Kämpfe_AR_10_3 = Kästchen(340, 10, 3)
        Me.TB_Kämpfe_AR_10_4 = Kästchen(340, 10, 4)
        Me.TB_Kämpfe_AR_10_5 = Kästchen(340, 10, 5)
        Me.TB_Kämpfe_AR_10_6 = Kästchen(340, 10, 6)
        Me.TB_Kämpfe_AR_10_7 = Kästchen(340, 10, 7)
        Me.TB_Kämpfe_AR_10_8 = Kästchen(340, 10, 8)
        Me.TB_Kämpfe_AR_10_9 = Kästchen(340, 10, 9)
        Me.TB_Kämpfe_AR_10_10 = Kästchen(340, 10, 10)
        Me.TB_Kämpfe_AR_11_1 = Kästchen(340, 11, 1)
        Me.TB_Kämpfe_AR_11_2 = Kästchen(340, 11, 2)
        Me.TB_Kämpfe_AR_11_3 = Kästchen(340, 11, 3)
        Me.TB_Kämpfe_AR_11_4 = Kästchen(340, 11, 4)
        Me.TB_Kämpfe_AR_11_5 = Kästchen(340, 11, 5)
        Me.TB_Kämpfe_AR_11_6 = Kästchen(340, 11, 6)
        Me.TB_Kämpfe_AR_11_7 = Kästchen(340, 11, 7)
        Me.TB_Kämpfe_AR_11_8 = Kästchen(340, 11, 8)
        Me.TB_Kämpfe_AR_11_9 = Kästchen(340, 11, 9)
        Me.TB_Kämpfe_AR_11_10 = Kästchen(340, 11, 10)
        Me.TB_Kämpfe_AR_12_1 = Kästchen(340, 12, 1)
        Me.TB_Kämpfe_AR_12_2 = Kästchen(340, 12, 2)
        Me.TB_Kämpfe_AR_12_3 = Kästchen(340, 12, 3)
        Me.TB_Kämpfe_AR_12_4 = Kästchen(340, 12, 4)
        Me.TB_Kämpfe_AR_12_5 = Kästchen(340, 12, 5)
        Me.TB_Kämpfe_AR_12_6 = Kästchen(340, 12, 6)
        Me.TB_Kämpfe_AR_12_7 = Kästchen(340, 12, 7)
        Me.TB_Kämpfe_AR_12_8 = Kästchen(340, 12, 8)
        Me.TB_Kämpfe_AR_12_9 = Kästchen(340, 12, 9)
        Me.TB_Kämpfe_AR_12_10 = Kästchen(340, 12, 10)
        Me.TB_Kämpfe_AR_13_1 = Kästchen(340, 13, 1)
        Me.TB_Kämpfe_AR_13_2 = Kästchen(340, 13, 2)
        Me.TB_Kämpfe_AR_13_3 = Kästchen(340, 13, 3)
        Me.TB_Kämpfe_AR_13_4 = Kästchen(340, 13, 4)
        Me.TB_Kämpfe_AR_13_5 = Kästchen(340, 13, 5)
        Me.TB_Kämpfe_AR_13_6 = Kästchen(340, 13, 6)
        Me.TB_Kämpfe_AR_13_7 = Kästchen(340, 13, 7)
        Me.TB_Kämpfe_AR_13_8 = Kästchen(340, 13, 8)
        Me.TB_Kämpfe_AR_13_9 = Kästchen(340, 13, 9)
        Me.TB_Kämpfe_AR_13_10 = Kästchen(340, 13, 10)
        Me.TB_Kämpfe_AR_14_1 = Kästchen(340, 14, 1)
        Me.TB_Kämpfe_AR_14_2 = Kästchen(340, 14, 2)
        Me.TB_Kämpfe_AR_14_3 = Kästchen(340, 14, 3)
        Me.TB_Kämpfe_AR_14_4 = Kästchen(340, 14, 4)
        Me.TB_Kämpfe_AR_14_5 = Kästchen(340, 14, 5)
        Me.TB_Kämpfe_AR_14_6 = Kästchen(340, 14, 6)
        Me.TB_Kämpfe_AR_14_7 = Kästchen(340, 14, 7)
        Me.TB_Kämpfe_AR_14_8 = Kästchen(340, 14, 8)
        Me.TB_Kämpfe_AR_14_9 = Kästchen(340, 14, 9)
        Me.TB_Kämpfe_AR_14_10 = Kästchen(340, 14, 10)
        Me.TB_Kämpfe_AR_15_1 = Kästchen(340, 15, 1)
        Me.TB_Kämpfe_AR_15_2 = Kästchen(340, 15, 2)
        Me.TB_Kämpfe_AR_15_3 = Kästchen(340, 15, 3)
        Me.TB_Kämpfe_AR_15_4 = Kästchen(340, 15, 4)
        Me.TB_Kämpfe_AR_15_5 = Kästchen(340, 15, 5)
        Me.TB_Kämpfe_AR_15_6 = Kästchen(340, 15, 6)
        Me.TB_Kämpfe_AR_15_7 = Kästchen(340, 15, 7)
        Me.TB_Kämpfe_AR_15_8 = Kästchen(340, 15, 8)
        Me.TB_Kämpfe_AR_15_9 = Kästchen(340, 15, 9)
        Me.TB_Kämpfe_AR_15_10 = Kästchen(340, 15, 10)
        '
        'Bemerkungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 400)
        Me.Controls.Add(Me.GB_Kämpfe)
        Me.Controls.Add(Me.TB_Soft_KR)
        Me.Controls.Add(Me.CB_Soft_KR)
        Me.Controls.Add(Me.B_Kämpfe)
        Me.Controls.Add(Me.GB_Soft_KL)
        Me.Controls.Add(Me.GB_Soft_TF)
        Me.Controls.Add(Me.GB_Soft_A)
        Me.Controls.Add(Me.GB_Soft_H)
        Me.Controls.Add(Me.TB_Soft_Freitext)
        Me.Controls.Add(Me.TB_Soft_Text)
        Me.Controls.Add(Me.B_Soft_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Bemerkungen"
        Me.Text = "Bemerkungen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' The read-only name box of criterion row zeile (from 1) in a criteria group.
    ''' </summary>
    Private Function Kriterium(ByVal gruppe As GroupBox, ByVal zeile As Integer, ByVal text As String) As TextBox
        Kriterium = New TextBox With {.Location = New Point(8, 24 * zeile - 4), .Size = New Size(240, 20), .ReadOnly = True, .TabStop = False, .Text = text}
        gruppe.Controls.Add(Kriterium)
    End Function

    ''' <summary>
    ''' The + (green) or - (red) tick box of criterion row zeile.
    ''' </summary>
    Private Function Marke(ByVal gruppe As GroupBox, ByVal zeile As Integer, ByVal zeichen As String) As CheckBox
        Marke = New CheckBox With {.Location = New Point(If(zeichen = "+", 256, 292), 24 * zeile - 3), .Size = New Size(34, 20), .Text = zeichen}
        Marke.ForeColor = If(zeichen = "+", Color.Green, Color.Red)
        gruppe.Controls.Add(Marke)
    End Function

    ''' <summary>
    ''' One box of the fight grids in GB_Kämpfe: row zeile, column spalte, the grid starting at x.
    ''' </summary>
    Private Function Kästchen(ByVal x As Integer, ByVal zeile As Integer, ByVal spalte As Integer) As TextBox
        Kästchen = New TextBox With {.Location = New Point(x + 31 * (spalte - 1), 20 + 20 * zeile), .Size = New Size(30, 20), .ReadOnly = True}
        GB_Kämpfe.Controls.Add(Kästchen)
    End Function
End Class
