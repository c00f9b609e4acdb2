Partial Class Auswertung
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Auswertung))
        Me.GB_KR_A = New System.Windows.Forms.GroupBox()
        Me.TB_Ges_A_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_A_K = New System.Windows.Forms.TextBox()
        Me.TB_Ges_A_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_A_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_A_FP = New System.Windows.Forms.TextBox()
        Me.TB_Ges_A_SF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_A_MF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_A_LF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_A_FGes = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_K = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_FP = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_SF = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_MF = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_LF = New System.Windows.Forms.TextBox()
        Me.TB_AR_A_FGes = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_K = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_FP = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_SF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_MF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_LF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_A_FGes = New System.Windows.Forms.TextBox()
        Me.L_Ausw_Ges_A = New System.Windows.Forms.Label()
        Me.L_Ausw_AR_A = New System.Windows.Forms.Label()
        Me.L_Ausw_HKR_A = New System.Windows.Forms.Label()
        Me.TB_KR_A_Aus = New System.Windows.Forms.TextBox()
        Me.L_Ausw_KR_A = New System.Windows.Forms.Label()
        Me.GB_KR_C = New System.Windows.Forms.GroupBox()
        Me.TB_Ges_C_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_C_K = New System.Windows.Forms.TextBox()
        Me.TB_Ges_C_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_C_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_C_FP = New System.Windows.Forms.TextBox()
        Me.TB_Ges_C_SF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_C_MF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_C_LF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_C_FGes = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_K = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_FP = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_SF = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_MF = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_LF = New System.Windows.Forms.TextBox()
        Me.TB_AR_C_FGes = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_K = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_FP = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_SF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_MF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_LF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_C_FGes = New System.Windows.Forms.TextBox()
        Me.L_Ausw_Ges_C = New System.Windows.Forms.Label()
        Me.L_Ausw_AR_C = New System.Windows.Forms.Label()
        Me.L_Ausw_HKR_C = New System.Windows.Forms.Label()
        Me.TB_KR_C_Aus = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GB_KR_B = New System.Windows.Forms.GroupBox()
        Me.TB_Ges_B_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_B_K = New System.Windows.Forms.TextBox()
        Me.TB_Ges_B_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_B_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_B_FP = New System.Windows.Forms.TextBox()
        Me.TB_Ges_B_SF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_B_MF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_B_LF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_B_FGes = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_K = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_FP = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_SF = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_MF = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_LF = New System.Windows.Forms.TextBox()
        Me.TB_AR_B_FGes = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_K = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_FP = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_SF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_MF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_LF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_B_FGes = New System.Windows.Forms.TextBox()
        Me.L_Ausw_Ges_B = New System.Windows.Forms.Label()
        Me.L_Ausw_AR_B = New System.Windows.Forms.Label()
        Me.L_Ausw_HKR_B = New System.Windows.Forms.Label()
        Me.TB_KR_B_Aus = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GB_KR_D = New System.Windows.Forms.GroupBox()
        Me.TB_Ges_D_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_D_K = New System.Windows.Forms.TextBox()
        Me.TB_Ges_D_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_D_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_D_FP = New System.Windows.Forms.TextBox()
        Me.TB_Ges_D_SF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_D_MF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_D_LF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_D_FGes = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_K = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_FP = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_SF = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_MF = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_LF = New System.Windows.Forms.TextBox()
        Me.TB_AR_D_FGes = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_K = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_FP = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_SF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_MF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_LF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_D_FGes = New System.Windows.Forms.TextBox()
        Me.L_Ausw_Ges_D = New System.Windows.Forms.Label()
        Me.L_Ausw_AR_D = New System.Windows.Forms.Label()
        Me.L_Ausw_HKR_D = New System.Windows.Forms.Label()
        Me.TB_KR_D_Aus = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.B_Aktual = New System.Windows.Forms.Button()
        Me.B_Bemerk_KR = New System.Windows.Forms.Button()
        Me.GB_KR_G = New System.Windows.Forms.GroupBox()
        Me.TB_Ges_G_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_G_K = New System.Windows.Forms.TextBox()
        Me.TB_Ges_G_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_G_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_G_FP = New System.Windows.Forms.TextBox()
        Me.TB_Ges_G_SF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_G_MF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_G_LF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_G_FGes = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_K = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_FP = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_SF = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_MF = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_LF = New System.Windows.Forms.TextBox()
        Me.TB_AR_G_FGes = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_K = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_FP = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_SF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_MF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_LF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_G_FGes = New System.Windows.Forms.TextBox()
        Me.L_Ausw_Ges_G = New System.Windows.Forms.Label()
        Me.L_Ausw_AR_G = New System.Windows.Forms.Label()
        Me.L_Ausw_HKR_G = New System.Windows.Forms.Label()
        Me.TB_KR_G_Aus = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GB_KR_E = New System.Windows.Forms.GroupBox()
        Me.TB_Ges_E_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_E_K = New System.Windows.Forms.TextBox()
        Me.TB_Ges_E_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_E_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_E_FP = New System.Windows.Forms.TextBox()
        Me.TB_Ges_E_SF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_E_MF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_E_LF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_E_FGes = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_K = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_FP = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_SF = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_MF = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_LF = New System.Windows.Forms.TextBox()
        Me.TB_AR_E_FGes = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_K = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_FP = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_SF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_MF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_LF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_E_FGes = New System.Windows.Forms.TextBox()
        Me.L_Ausw_Ges_E = New System.Windows.Forms.Label()
        Me.L_Ausw_AR_E = New System.Windows.Forms.Label()
        Me.L_Ausw_HKR_E = New System.Windows.Forms.Label()
        Me.TB_KR_E_Aus = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GB_KR_F = New System.Windows.Forms.GroupBox()
        Me.TB_Ges_F_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_F_K = New System.Windows.Forms.TextBox()
        Me.TB_Ges_F_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_F_Z = New System.Windows.Forms.TextBox()
        Me.TB_Ges_F_FP = New System.Windows.Forms.TextBox()
        Me.TB_Ges_F_SF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_F_MF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_F_LF = New System.Windows.Forms.TextBox()
        Me.TB_Ges_F_FGes = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_K = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_Z = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_FP = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_SF = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_MF = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_LF = New System.Windows.Forms.TextBox()
        Me.TB_AR_F_FGes = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_K_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_K = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_FP_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_Z = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_FP = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_SF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_MF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_LF = New System.Windows.Forms.TextBox()
        Me.TB_HKR_F_FGes = New System.Windows.Forms.TextBox()
        Me.L_Ausw_Ges_F = New System.Windows.Forms.Label()
        Me.L_Ausw_AR_F = New System.Windows.Forms.Label()
        Me.L_Ausw_HKR_F = New System.Windows.Forms.Label()
        Me.TB_KR_F_Aus = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GB_Leg_Aus = New System.Windows.Forms.GroupBox()
        Me.L_Leg_Note = New System.Windows.Forms.Label()
        Me.TB_Leg_FP5 = New System.Windows.Forms.TextBox()
        Me.TB_Leg_FP4 = New System.Windows.Forms.TextBox()
        Me.TB_Leg_FP3 = New System.Windows.Forms.TextBox()
        Me.TB_Leg_FP2 = New System.Windows.Forms.TextBox()
        Me.TB_Leg_FP1 = New System.Windows.Forms.TextBox()
        Me.L_Leg_FP_Z = New System.Windows.Forms.Label()
        Me.TB_Leg_Z2 = New System.Windows.Forms.TextBox()
        Me.L_Leg_Z_Ges = New System.Windows.Forms.Label()
        Me.L_Leg_Z_HKR = New System.Windows.Forms.Label()
        Me.TB_Leg_Z1 = New System.Windows.Forms.TextBox()
        Me.L_copyright3 = New System.Windows.Forms.Label()
        Me.GB_KR_A.SuspendLayout()
        Me.GB_KR_C.SuspendLayout()
        Me.GB_KR_B.SuspendLayout()
        Me.GB_KR_D.SuspendLayout()
        Me.GB_KR_G.SuspendLayout()
        Me.GB_KR_E.SuspendLayout()
        Me.GB_KR_F.SuspendLayout()
        Me.GB_Leg_Aus.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_KR_A
        '
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_K_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_K)
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_FP_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_FP)
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_SF)
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_MF)
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_LF)
        Me.GB_KR_A.Controls.Add(Me.TB_Ges_A_FGes)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_K_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_K)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_FP_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_FP)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_SF)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_MF)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_LF)
        Me.GB_KR_A.Controls.Add(Me.TB_AR_A_FGes)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_K_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_K)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_FP_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_Z)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_FP)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_SF)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_MF)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_LF)
        Me.GB_KR_A.Controls.Add(Me.TB_HKR_A_FGes)
        Me.GB_KR_A.Controls.Add(Me.L_Ausw_Ges_A)
        Me.GB_KR_A.Controls.Add(Me.L_Ausw_AR_A)
        Me.GB_KR_A.Controls.Add(Me.L_Ausw_HKR_A)
        Me.GB_KR_A.Controls.Add(Me.TB_KR_A_Aus)
        Me.GB_KR_A.Controls.Add(Me.L_Ausw_KR_A)
        Me.GB_KR_A.Location = New System.Drawing.Point(10, 10)
        Me.GB_KR_A.Name = "GB_KR_A"
        Me.GB_KR_A.Size = New System.Drawing.Size(305, 140)
        Me.GB_KR_A.TabIndex = 0
        Me.GB_KR_A.TabStop = False
        Me.GB_KR_A.Text = "Kampfrichter A"
        '
        'TB_Ges_A_K_Z
        '
        Me.TB_Ges_A_K_Z.Location = New System.Drawing.Point(268, 111)
        Me.TB_Ges_A_K_Z.Name = "TB_Ges_A_K_Z"
        Me.TB_Ges_A_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_A_K_Z.TabIndex = 31
        Me.TB_Ges_A_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_A_K
        '
        Me.TB_Ges_A_K.Location = New System.Drawing.Point(245, 111)
        Me.TB_Ges_A_K.Name = "TB_Ges_A_K"
        Me.TB_Ges_A_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_A_K.TabIndex = 30
        Me.TB_Ges_A_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_A_FP_Z
        '
        Me.TB_Ges_A_FP_Z.Location = New System.Drawing.Point(207, 111)
        Me.TB_Ges_A_FP_Z.Name = "TB_Ges_A_FP_Z"
        Me.TB_Ges_A_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_A_FP_Z.TabIndex = 29
        Me.TB_Ges_A_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_A_Z
        '
        Me.TB_Ges_A_Z.Location = New System.Drawing.Point(164, 111)
        Me.TB_Ges_A_Z.Name = "TB_Ges_A_Z"
        Me.TB_Ges_A_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_Ges_A_Z.TabIndex = 28
        Me.TB_Ges_A_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_A_FP
        '
        Me.TB_Ges_A_FP.Location = New System.Drawing.Point(130, 111)
        Me.TB_Ges_A_FP.Name = "TB_Ges_A_FP"
        Me.TB_Ges_A_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_A_FP.TabIndex = 27
        Me.TB_Ges_A_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_A_SF
        '
        Me.TB_Ges_A_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_A_SF.Location = New System.Drawing.Point(107, 111)
        Me.TB_Ges_A_SF.Name = "TB_Ges_A_SF"
        Me.TB_Ges_A_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_A_SF.TabIndex = 26
        Me.TB_Ges_A_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_A_MF
        '
        Me.TB_Ges_A_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_A_MF.Location = New System.Drawing.Point(90, 111)
        Me.TB_Ges_A_MF.Name = "TB_Ges_A_MF"
        Me.TB_Ges_A_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_A_MF.TabIndex = 25
        Me.TB_Ges_A_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_A_LF
        '
        Me.TB_Ges_A_LF.Location = New System.Drawing.Point(72, 111)
        Me.TB_Ges_A_LF.Name = "TB_Ges_A_LF"
        Me.TB_Ges_A_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_A_LF.TabIndex = 24
        Me.TB_Ges_A_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_A_FGes
        '
        Me.TB_Ges_A_FGes.Location = New System.Drawing.Point(44, 111)
        Me.TB_Ges_A_FGes.Name = "TB_Ges_A_FGes"
        Me.TB_Ges_A_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_A_FGes.TabIndex = 23
        Me.TB_Ges_A_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_K_Z
        '
        Me.TB_AR_A_K_Z.Location = New System.Drawing.Point(268, 85)
        Me.TB_AR_A_K_Z.Name = "TB_AR_A_K_Z"
        Me.TB_AR_A_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_A_K_Z.TabIndex = 22
        Me.TB_AR_A_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_K
        '
        Me.TB_AR_A_K.Location = New System.Drawing.Point(245, 85)
        Me.TB_AR_A_K.Name = "TB_AR_A_K"
        Me.TB_AR_A_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_A_K.TabIndex = 21
        Me.TB_AR_A_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_FP_Z
        '
        Me.TB_AR_A_FP_Z.Location = New System.Drawing.Point(207, 85)
        Me.TB_AR_A_FP_Z.Name = "TB_AR_A_FP_Z"
        Me.TB_AR_A_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_A_FP_Z.TabIndex = 20
        Me.TB_AR_A_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_Z
        '
        Me.TB_AR_A_Z.Location = New System.Drawing.Point(164, 85)
        Me.TB_AR_A_Z.Name = "TB_AR_A_Z"
        Me.TB_AR_A_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_AR_A_Z.TabIndex = 19
        Me.TB_AR_A_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_FP
        '
        Me.TB_AR_A_FP.Location = New System.Drawing.Point(130, 85)
        Me.TB_AR_A_FP.Name = "TB_AR_A_FP"
        Me.TB_AR_A_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_A_FP.TabIndex = 18
        Me.TB_AR_A_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_SF
        '
        Me.TB_AR_A_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_A_SF.Location = New System.Drawing.Point(107, 85)
        Me.TB_AR_A_SF.Name = "TB_AR_A_SF"
        Me.TB_AR_A_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_A_SF.TabIndex = 17
        Me.TB_AR_A_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_MF
        '
        Me.TB_AR_A_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_A_MF.Location = New System.Drawing.Point(90, 85)
        Me.TB_AR_A_MF.Name = "TB_AR_A_MF"
        Me.TB_AR_A_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_A_MF.TabIndex = 16
        Me.TB_AR_A_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_LF
        '
        Me.TB_AR_A_LF.Location = New System.Drawing.Point(72, 85)
        Me.TB_AR_A_LF.Name = "TB_AR_A_LF"
        Me.TB_AR_A_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_A_LF.TabIndex = 15
        Me.TB_AR_A_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_A_FGes
        '
        Me.TB_AR_A_FGes.Location = New System.Drawing.Point(44, 85)
        Me.TB_AR_A_FGes.Name = "TB_AR_A_FGes"
        Me.TB_AR_A_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_A_FGes.TabIndex = 14
        Me.TB_AR_A_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_K_Z
        '
        Me.TB_HKR_A_K_Z.Location = New System.Drawing.Point(268, 59)
        Me.TB_HKR_A_K_Z.Name = "TB_HKR_A_K_Z"
        Me.TB_HKR_A_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_A_K_Z.TabIndex = 13
        Me.TB_HKR_A_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_K
        '
        Me.TB_HKR_A_K.Location = New System.Drawing.Point(245, 59)
        Me.TB_HKR_A_K.Name = "TB_HKR_A_K"
        Me.TB_HKR_A_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_A_K.TabIndex = 12
        Me.TB_HKR_A_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_FP_Z
        '
        Me.TB_HKR_A_FP_Z.Location = New System.Drawing.Point(207, 59)
        Me.TB_HKR_A_FP_Z.Name = "TB_HKR_A_FP_Z"
        Me.TB_HKR_A_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_A_FP_Z.TabIndex = 11
        Me.TB_HKR_A_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_Z
        '
        Me.TB_HKR_A_Z.Location = New System.Drawing.Point(164, 59)
        Me.TB_HKR_A_Z.Name = "TB_HKR_A_Z"
        Me.TB_HKR_A_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_HKR_A_Z.TabIndex = 10
        Me.TB_HKR_A_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_FP
        '
        Me.TB_HKR_A_FP.Location = New System.Drawing.Point(130, 59)
        Me.TB_HKR_A_FP.Name = "TB_HKR_A_FP"
        Me.TB_HKR_A_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_A_FP.TabIndex = 9
        Me.TB_HKR_A_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_SF
        '
        Me.TB_HKR_A_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_A_SF.Location = New System.Drawing.Point(107, 59)
        Me.TB_HKR_A_SF.Name = "TB_HKR_A_SF"
        Me.TB_HKR_A_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_A_SF.TabIndex = 8
        Me.TB_HKR_A_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_MF
        '
        Me.TB_HKR_A_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_A_MF.Location = New System.Drawing.Point(90, 59)
        Me.TB_HKR_A_MF.Name = "TB_HKR_A_MF"
        Me.TB_HKR_A_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_A_MF.TabIndex = 7
        Me.TB_HKR_A_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_LF
        '
        Me.TB_HKR_A_LF.Location = New System.Drawing.Point(72, 59)
        Me.TB_HKR_A_LF.Name = "TB_HKR_A_LF"
        Me.TB_HKR_A_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_A_LF.TabIndex = 6
        Me.TB_HKR_A_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_A_FGes
        '
        Me.TB_HKR_A_FGes.Location = New System.Drawing.Point(44, 59)
        Me.TB_HKR_A_FGes.Name = "TB_HKR_A_FGes"
        Me.TB_HKR_A_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_A_FGes.TabIndex = 5
        Me.TB_HKR_A_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Ausw_Ges_A
        '
        Me.L_Ausw_Ges_A.AutoSize = True
        Me.L_Ausw_Ges_A.Location = New System.Drawing.Point(10, 114)
        Me.L_Ausw_Ges_A.Name = "L_Ausw_Ges_A"
        Me.L_Ausw_Ges_A.Size = New System.Drawing.Size(26, 13)
        Me.L_Ausw_Ges_A.TabIndex = 4
        Me.L_Ausw_Ges_A.Text = "Ges"
        '
        'L_Ausw_AR_A
        '
        Me.L_Ausw_AR_A.AutoSize = True
        Me.L_Ausw_AR_A.Location = New System.Drawing.Point(10, 88)
        Me.L_Ausw_AR_A.Name = "L_Ausw_AR_A"
        Me.L_Ausw_AR_A.Size = New System.Drawing.Size(22, 13)
        Me.L_Ausw_AR_A.TabIndex = 3
        Me.L_Ausw_AR_A.Text = "AR"
        '
        'L_Ausw_HKR_A
        '
        Me.L_Ausw_HKR_A.AutoSize = True
        Me.L_Ausw_HKR_A.Location = New System.Drawing.Point(10, 62)
        Me.L_Ausw_HKR_A.Name = "L_Ausw_HKR_A"
        Me.L_Ausw_HKR_A.Size = New System.Drawing.Size(30, 13)
        Me.L_Ausw_HKR_A.TabIndex = 2
        Me.L_Ausw_HKR_A.Text = "HKR"
        '
        'TB_KR_A_Aus
        '
        Me.TB_KR_A_Aus.Location = New System.Drawing.Point(10, 17)
        Me.TB_KR_A_Aus.Name = "TB_KR_A_Aus"
        Me.TB_KR_A_Aus.Size = New System.Drawing.Size(100, 20)
        Me.TB_KR_A_Aus.TabIndex = 1
        '
        'L_Ausw_KR_A
        '
        Me.L_Ausw_KR_A.AutoSize = True
        Me.L_Ausw_KR_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Ausw_KR_A.Location = New System.Drawing.Point(10, 40)
        Me.L_Ausw_KR_A.Name = "L_Ausw_KR_A"
        Me.L_Ausw_KR_A.Size = New System.Drawing.Size(280, 12)
        Me.L_Ausw_KR_A.TabIndex = 0
        Me.L_Ausw_KR_A.Text = "                               Fehler                  FP              Zeit  " & _
            "     FP/min.        Kämpfe"
        '
        'GB_KR_C
        '
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_K_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_K)
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_FP_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_FP)
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_SF)
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_MF)
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_LF)
        Me.GB_KR_C.Controls.Add(Me.TB_Ges_C_FGes)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_K_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_K)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_FP_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_FP)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_SF)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_MF)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_LF)
        Me.GB_KR_C.Controls.Add(Me.TB_AR_C_FGes)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_K_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_K)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_FP_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_Z)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_FP)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_SF)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_MF)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_LF)
        Me.GB_KR_C.Controls.Add(Me.TB_HKR_C_FGes)
        Me.GB_KR_C.Controls.Add(Me.L_Ausw_Ges_C)
        Me.GB_KR_C.Controls.Add(Me.L_Ausw_AR_C)
        Me.GB_KR_C.Controls.Add(Me.L_Ausw_HKR_C)
        Me.GB_KR_C.Controls.Add(Me.TB_KR_C_Aus)
        Me.GB_KR_C.Controls.Add(Me.Label4)
        Me.GB_KR_C.Location = New System.Drawing.Point(10, 156)
        Me.GB_KR_C.Name = "GB_KR_C"
        Me.GB_KR_C.Size = New System.Drawing.Size(305, 140)
        Me.GB_KR_C.TabIndex = 1
        Me.GB_KR_C.TabStop = False
        Me.GB_KR_C.Text = "Kampfrichter C"
        '
        'TB_Ges_C_K_Z
        '
        Me.TB_Ges_C_K_Z.Location = New System.Drawing.Point(268, 111)
        Me.TB_Ges_C_K_Z.Name = "TB_Ges_C_K_Z"
        Me.TB_Ges_C_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_C_K_Z.TabIndex = 31
        Me.TB_Ges_C_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_C_K
        '
        Me.TB_Ges_C_K.Location = New System.Drawing.Point(245, 111)
        Me.TB_Ges_C_K.Name = "TB_Ges_C_K"
        Me.TB_Ges_C_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_C_K.TabIndex = 30
        Me.TB_Ges_C_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_C_FP_Z
        '
        Me.TB_Ges_C_FP_Z.Location = New System.Drawing.Point(207, 111)
        Me.TB_Ges_C_FP_Z.Name = "TB_Ges_C_FP_Z"
        Me.TB_Ges_C_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_C_FP_Z.TabIndex = 29
        Me.TB_Ges_C_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_C_Z
        '
        Me.TB_Ges_C_Z.Location = New System.Drawing.Point(164, 111)
        Me.TB_Ges_C_Z.Name = "TB_Ges_C_Z"
        Me.TB_Ges_C_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_Ges_C_Z.TabIndex = 28
        Me.TB_Ges_C_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_C_FP
        '
        Me.TB_Ges_C_FP.Location = New System.Drawing.Point(130, 111)
        Me.TB_Ges_C_FP.Name = "TB_Ges_C_FP"
        Me.TB_Ges_C_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_C_FP.TabIndex = 27
        Me.TB_Ges_C_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_C_SF
        '
        Me.TB_Ges_C_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_C_SF.Location = New System.Drawing.Point(107, 111)
        Me.TB_Ges_C_SF.Name = "TB_Ges_C_SF"
        Me.TB_Ges_C_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_C_SF.TabIndex = 26
        Me.TB_Ges_C_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_C_MF
        '
        Me.TB_Ges_C_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_C_MF.Location = New System.Drawing.Point(90, 111)
        Me.TB_Ges_C_MF.Name = "TB_Ges_C_MF"
        Me.TB_Ges_C_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_C_MF.TabIndex = 25
        Me.TB_Ges_C_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_C_LF
        '
        Me.TB_Ges_C_LF.Location = New System.Drawing.Point(72, 111)
        Me.TB_Ges_C_LF.Name = "TB_Ges_C_LF"
        Me.TB_Ges_C_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_C_LF.TabIndex = 24
        Me.TB_Ges_C_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_C_FGes
        '
        Me.TB_Ges_C_FGes.Location = New System.Drawing.Point(44, 111)
        Me.TB_Ges_C_FGes.Name = "TB_Ges_C_FGes"
        Me.TB_Ges_C_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_C_FGes.TabIndex = 23
        Me.TB_Ges_C_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_K_Z
        '
        Me.TB_AR_C_K_Z.Location = New System.Drawing.Point(268, 85)
        Me.TB_AR_C_K_Z.Name = "TB_AR_C_K_Z"
        Me.TB_AR_C_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_C_K_Z.TabIndex = 22
        Me.TB_AR_C_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_K
        '
        Me.TB_AR_C_K.Location = New System.Drawing.Point(245, 85)
        Me.TB_AR_C_K.Name = "TB_AR_C_K"
        Me.TB_AR_C_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_C_K.TabIndex = 21
        Me.TB_AR_C_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_FP_Z
        '
        Me.TB_AR_C_FP_Z.Location = New System.Drawing.Point(207, 85)
        Me.TB_AR_C_FP_Z.Name = "TB_AR_C_FP_Z"
        Me.TB_AR_C_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_C_FP_Z.TabIndex = 20
        Me.TB_AR_C_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_Z
        '
        Me.TB_AR_C_Z.Location = New System.Drawing.Point(164, 85)
        Me.TB_AR_C_Z.Name = "TB_AR_C_Z"
        Me.TB_AR_C_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_AR_C_Z.TabIndex = 19
        Me.TB_AR_C_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_FP
        '
        Me.TB_AR_C_FP.Location = New System.Drawing.Point(130, 85)
        Me.TB_AR_C_FP.Name = "TB_AR_C_FP"
        Me.TB_AR_C_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_C_FP.TabIndex = 18
        Me.TB_AR_C_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_SF
        '
        Me.TB_AR_C_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_C_SF.Location = New System.Drawing.Point(107, 85)
        Me.TB_AR_C_SF.Name = "TB_AR_C_SF"
        Me.TB_AR_C_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_C_SF.TabIndex = 17
        Me.TB_AR_C_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_MF
        '
        Me.TB_AR_C_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_C_MF.Location = New System.Drawing.Point(90, 85)
        Me.TB_AR_C_MF.Name = "TB_AR_C_MF"
        Me.TB_AR_C_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_C_MF.TabIndex = 16
        Me.TB_AR_C_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_LF
        '
        Me.TB_AR_C_LF.Location = New System.Drawing.Point(72, 85)
        Me.TB_AR_C_LF.Name = "TB_AR_C_LF"
        Me.TB_AR_C_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_C_LF.TabIndex = 15
        Me.TB_AR_C_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_C_FGes
        '
        Me.TB_AR_C_FGes.Location = New System.Drawing.Point(44, 85)
        Me.TB_AR_C_FGes.Name = "TB_AR_C_FGes"
        Me.TB_AR_C_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_C_FGes.TabIndex = 14
        Me.TB_AR_C_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_K_Z
        '
        Me.TB_HKR_C_K_Z.Location = New System.Drawing.Point(268, 59)
        Me.TB_HKR_C_K_Z.Name = "TB_HKR_C_K_Z"
        Me.TB_HKR_C_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_C_K_Z.TabIndex = 13
        Me.TB_HKR_C_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_K
        '
        Me.TB_HKR_C_K.Location = New System.Drawing.Point(245, 59)
        Me.TB_HKR_C_K.Name = "TB_HKR_C_K"
        Me.TB_HKR_C_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_C_K.TabIndex = 12
        Me.TB_HKR_C_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_FP_Z
        '
        Me.TB_HKR_C_FP_Z.Location = New System.Drawing.Point(207, 59)
        Me.TB_HKR_C_FP_Z.Name = "TB_HKR_C_FP_Z"
        Me.TB_HKR_C_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_C_FP_Z.TabIndex = 11
        Me.TB_HKR_C_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_Z
        '
        Me.TB_HKR_C_Z.Location = New System.Drawing.Point(164, 59)
        Me.TB_HKR_C_Z.Name = "TB_HKR_C_Z"
        Me.TB_HKR_C_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_HKR_C_Z.TabIndex = 10
        Me.TB_HKR_C_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_FP
        '
        Me.TB_HKR_C_FP.Location = New System.Drawing.Point(130, 59)
        Me.TB_HKR_C_FP.Name = "TB_HKR_C_FP"
        Me.TB_HKR_C_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_C_FP.TabIndex = 9
        Me.TB_HKR_C_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_SF
        '
        Me.TB_HKR_C_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_C_SF.Location = New System.Drawing.Point(107, 59)
        Me.TB_HKR_C_SF.Name = "TB_HKR_C_SF"
        Me.TB_HKR_C_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_C_SF.TabIndex = 8
        Me.TB_HKR_C_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_MF
        '
        Me.TB_HKR_C_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_C_MF.Location = New System.Drawing.Point(90, 59)
        Me.TB_HKR_C_MF.Name = "TB_HKR_C_MF"
        Me.TB_HKR_C_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_C_MF.TabIndex = 7
        Me.TB_HKR_C_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_LF
        '
        Me.TB_HKR_C_LF.Location = New System.Drawing.Point(72, 59)
        Me.TB_HKR_C_LF.Name = "TB_HKR_C_LF"
        Me.TB_HKR_C_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_C_LF.TabIndex = 6
        Me.TB_HKR_C_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_C_FGes
        '
        Me.TB_HKR_C_FGes.Location = New System.Drawing.Point(44, 59)
        Me.TB_HKR_C_FGes.Name = "TB_HKR_C_FGes"
        Me.TB_HKR_C_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_C_FGes.TabIndex = 5
        Me.TB_HKR_C_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Ausw_Ges_C
        '
        Me.L_Ausw_Ges_C.AutoSize = True
        Me.L_Ausw_Ges_C.Location = New System.Drawing.Point(10, 114)
        Me.L_Ausw_Ges_C.Name = "L_Ausw_Ges_C"
        Me.L_Ausw_Ges_C.Size = New System.Drawing.Size(26, 13)
        Me.L_Ausw_Ges_C.TabIndex = 4
        Me.L_Ausw_Ges_C.Text = "Ges"
        '
        'L_Ausw_AR_C
        '
        Me.L_Ausw_AR_C.AutoSize = True
        Me.L_Ausw_AR_C.Location = New System.Drawing.Point(10, 88)
        Me.L_Ausw_AR_C.Name = "L_Ausw_AR_C"
        Me.L_Ausw_AR_C.Size = New System.Drawing.Size(22, 13)
        Me.L_Ausw_AR_C.TabIndex = 3
        Me.L_Ausw_AR_C.Text = "AR"
        '
        'L_Ausw_HKR_C
        '
        Me.L_Ausw_HKR_C.AutoSize = True
        Me.L_Ausw_HKR_C.Location = New System.Drawing.Point(10, 62)
        Me.L_Ausw_HKR_C.Name = "L_Ausw_HKR_C"
        Me.L_Ausw_HKR_C.Size = New System.Drawing.Size(30, 13)
        Me.L_Ausw_HKR_C.TabIndex = 2
        Me.L_Ausw_HKR_C.Text = "HKR"
        '
        'TB_KR_C_Aus
        '
        Me.TB_KR_C_Aus.Location = New System.Drawing.Point(10, 17)
        Me.TB_KR_C_Aus.Name = "TB_KR_C_Aus"
        Me.TB_KR_C_Aus.Size = New System.Drawing.Size(100, 20)
        Me.TB_KR_C_Aus.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "                               Fehler                  FP              Zeit  " & _
            "     FP/min.        Kämpfe"
        '
        'GB_KR_B
        '
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_K_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_K)
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_FP_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_FP)
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_SF)
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_MF)
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_LF)
        Me.GB_KR_B.Controls.Add(Me.TB_Ges_B_FGes)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_K_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_K)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_FP_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_FP)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_SF)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_MF)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_LF)
        Me.GB_KR_B.Controls.Add(Me.TB_AR_B_FGes)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_K_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_K)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_FP_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_Z)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_FP)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_SF)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_MF)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_LF)
        Me.GB_KR_B.Controls.Add(Me.TB_HKR_B_FGes)
        Me.GB_KR_B.Controls.Add(Me.L_Ausw_Ges_B)
        Me.GB_KR_B.Controls.Add(Me.L_Ausw_AR_B)
        Me.GB_KR_B.Controls.Add(Me.L_Ausw_HKR_B)
        Me.GB_KR_B.Controls.Add(Me.TB_KR_B_Aus)
        Me.GB_KR_B.Controls.Add(Me.Label8)
        Me.GB_KR_B.Location = New System.Drawing.Point(335, 10)
        Me.GB_KR_B.Name = "GB_KR_B"
        Me.GB_KR_B.Size = New System.Drawing.Size(305, 140)
        Me.GB_KR_B.TabIndex = 2
        Me.GB_KR_B.TabStop = False
        Me.GB_KR_B.Text = "Kampfrichter B"
        '
        'TB_Ges_B_K_Z
        '
        Me.TB_Ges_B_K_Z.Location = New System.Drawing.Point(268, 111)
        Me.TB_Ges_B_K_Z.Name = "TB_Ges_B_K_Z"
        Me.TB_Ges_B_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_B_K_Z.TabIndex = 31
        Me.TB_Ges_B_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_B_K
        '
        Me.TB_Ges_B_K.Location = New System.Drawing.Point(245, 111)
        Me.TB_Ges_B_K.Name = "TB_Ges_B_K"
        Me.TB_Ges_B_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_B_K.TabIndex = 30
        Me.TB_Ges_B_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_B_FP_Z
        '
        Me.TB_Ges_B_FP_Z.Location = New System.Drawing.Point(207, 111)
        Me.TB_Ges_B_FP_Z.Name = "TB_Ges_B_FP_Z"
        Me.TB_Ges_B_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_B_FP_Z.TabIndex = 29
        Me.TB_Ges_B_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_B_Z
        '
        Me.TB_Ges_B_Z.Location = New System.Drawing.Point(164, 111)
        Me.TB_Ges_B_Z.Name = "TB_Ges_B_Z"
        Me.TB_Ges_B_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_Ges_B_Z.TabIndex = 28
        Me.TB_Ges_B_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_B_FP
        '
        Me.TB_Ges_B_FP.Location = New System.Drawing.Point(130, 111)
        Me.TB_Ges_B_FP.Name = "TB_Ges_B_FP"
        Me.TB_Ges_B_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_B_FP.TabIndex = 27
        Me.TB_Ges_B_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_B_SF
        '
        Me.TB_Ges_B_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_B_SF.Location = New System.Drawing.Point(107, 111)
        Me.TB_Ges_B_SF.Name = "TB_Ges_B_SF"
        Me.TB_Ges_B_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_B_SF.TabIndex = 26
        Me.TB_Ges_B_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_B_MF
        '
        Me.TB_Ges_B_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_B_MF.Location = New System.Drawing.Point(90, 111)
        Me.TB_Ges_B_MF.Name = "TB_Ges_B_MF"
        Me.TB_Ges_B_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_B_MF.TabIndex = 25
        Me.TB_Ges_B_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_B_LF
        '
        Me.TB_Ges_B_LF.Location = New System.Drawing.Point(72, 111)
        Me.TB_Ges_B_LF.Name = "TB_Ges_B_LF"
        Me.TB_Ges_B_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_B_LF.TabIndex = 24
        Me.TB_Ges_B_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_B_FGes
        '
        Me.TB_Ges_B_FGes.Location = New System.Drawing.Point(44, 111)
        Me.TB_Ges_B_FGes.Name = "TB_Ges_B_FGes"
        Me.TB_Ges_B_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_B_FGes.TabIndex = 23
        Me.TB_Ges_B_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_K_Z
        '
        Me.TB_AR_B_K_Z.Location = New System.Drawing.Point(268, 85)
        Me.TB_AR_B_K_Z.Name = "TB_AR_B_K_Z"
        Me.TB_AR_B_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_B_K_Z.TabIndex = 22
        Me.TB_AR_B_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_K
        '
        Me.TB_AR_B_K.Location = New System.Drawing.Point(245, 85)
        Me.TB_AR_B_K.Name = "TB_AR_B_K"
        Me.TB_AR_B_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_B_K.TabIndex = 21
        Me.TB_AR_B_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_FP_Z
        '
        Me.TB_AR_B_FP_Z.Location = New System.Drawing.Point(207, 85)
        Me.TB_AR_B_FP_Z.Name = "TB_AR_B_FP_Z"
        Me.TB_AR_B_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_B_FP_Z.TabIndex = 20
        Me.TB_AR_B_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_Z
        '
        Me.TB_AR_B_Z.Location = New System.Drawing.Point(164, 85)
        Me.TB_AR_B_Z.Name = "TB_AR_B_Z"
        Me.TB_AR_B_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_AR_B_Z.TabIndex = 19
        Me.TB_AR_B_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_FP
        '
        Me.TB_AR_B_FP.Location = New System.Drawing.Point(130, 85)
        Me.TB_AR_B_FP.Name = "TB_AR_B_FP"
        Me.TB_AR_B_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_B_FP.TabIndex = 18
        Me.TB_AR_B_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_SF
        '
        Me.TB_AR_B_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_B_SF.Location = New System.Drawing.Point(107, 85)
        Me.TB_AR_B_SF.Name = "TB_AR_B_SF"
        Me.TB_AR_B_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_B_SF.TabIndex = 17
        Me.TB_AR_B_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_MF
        '
        Me.TB_AR_B_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_B_MF.Location = New System.Drawing.Point(90, 85)
        Me.TB_AR_B_MF.Name = "TB_AR_B_MF"
        Me.TB_AR_B_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_B_MF.TabIndex = 16
        Me.TB_AR_B_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_LF
        '
        Me.TB_AR_B_LF.Location = New System.Drawing.Point(72, 85)
        Me.TB_AR_B_LF.Name = "TB_AR_B_LF"
        Me.TB_AR_B_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_B_LF.TabIndex = 15
        Me.TB_AR_B_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_B_FGes
        '
        Me.TB_AR_B_FGes.Location = New System.Drawing.Point(44, 85)
        Me.TB_AR_B_FGes.Name = "TB_AR_B_FGes"
        Me.TB_AR_B_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_B_FGes.TabIndex = 14
        Me.TB_AR_B_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_K_Z
        '
        Me.TB_HKR_B_K_Z.Location = New System.Drawing.Point(268, 59)
        Me.TB_HKR_B_K_Z.Name = "TB_HKR_B_K_Z"
        Me.TB_HKR_B_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_B_K_Z.TabIndex = 13
        Me.TB_HKR_B_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_K
        '
        Me.TB_HKR_B_K.Location = New System.Drawing.Point(245, 59)
        Me.TB_HKR_B_K.Name = "TB_HKR_B_K"
        Me.TB_HKR_B_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_B_K.TabIndex = 12
        Me.TB_HKR_B_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_FP_Z
        '
        Me.TB_HKR_B_FP_Z.Location = New System.Drawing.Point(207, 59)
        Me.TB_HKR_B_FP_Z.Name = "TB_HKR_B_FP_Z"
        Me.TB_HKR_B_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_B_FP_Z.TabIndex = 11
        Me.TB_HKR_B_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_Z
        '
        Me.TB_HKR_B_Z.Location = New System.Drawing.Point(164, 59)
        Me.TB_HKR_B_Z.Name = "TB_HKR_B_Z"
        Me.TB_HKR_B_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_HKR_B_Z.TabIndex = 10
        Me.TB_HKR_B_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_FP
        '
        Me.TB_HKR_B_FP.Location = New System.Drawing.Point(130, 59)
        Me.TB_HKR_B_FP.Name = "TB_HKR_B_FP"
        Me.TB_HKR_B_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_B_FP.TabIndex = 9
        Me.TB_HKR_B_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_SF
        '
        Me.TB_HKR_B_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_B_SF.Location = New System.Drawing.Point(107, 59)
        Me.TB_HKR_B_SF.Name = "TB_HKR_B_SF"
        Me.TB_HKR_B_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_B_SF.TabIndex = 8
        Me.TB_HKR_B_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_MF
        '
        Me.TB_HKR_B_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_B_MF.Location = New System.Drawing.Point(90, 59)
        Me.TB_HKR_B_MF.Name = "TB_HKR_B_MF"
        Me.TB_HKR_B_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_B_MF.TabIndex = 7
        Me.TB_HKR_B_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_LF
        '
        Me.TB_HKR_B_LF.Location = New System.Drawing.Point(72, 59)
        Me.TB_HKR_B_LF.Name = "TB_HKR_B_LF"
        Me.TB_HKR_B_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_B_LF.TabIndex = 6
        Me.TB_HKR_B_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_B_FGes
        '
        Me.TB_HKR_B_FGes.Location = New System.Drawing.Point(44, 59)
        Me.TB_HKR_B_FGes.Name = "TB_HKR_B_FGes"
        Me.TB_HKR_B_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_B_FGes.TabIndex = 5
        Me.TB_HKR_B_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Ausw_Ges_B
        '
        Me.L_Ausw_Ges_B.AutoSize = True
        Me.L_Ausw_Ges_B.Location = New System.Drawing.Point(10, 114)
        Me.L_Ausw_Ges_B.Name = "L_Ausw_Ges_B"
        Me.L_Ausw_Ges_B.Size = New System.Drawing.Size(26, 13)
        Me.L_Ausw_Ges_B.TabIndex = 4
        Me.L_Ausw_Ges_B.Text = "Ges"
        '
        'L_Ausw_AR_B
        '
        Me.L_Ausw_AR_B.AutoSize = True
        Me.L_Ausw_AR_B.Location = New System.Drawing.Point(10, 88)
        Me.L_Ausw_AR_B.Name = "L_Ausw_AR_B"
        Me.L_Ausw_AR_B.Size = New System.Drawing.Size(22, 13)
        Me.L_Ausw_AR_B.TabIndex = 3
        Me.L_Ausw_AR_B.Text = "AR"
        '
        'L_Ausw_HKR_B
        '
        Me.L_Ausw_HKR_B.AutoSize = True
        Me.L_Ausw_HKR_B.Location = New System.Drawing.Point(10, 62)
        Me.L_Ausw_HKR_B.Name = "L_Ausw_HKR_B"
        Me.L_Ausw_HKR_B.Size = New System.Drawing.Size(30, 13)
        Me.L_Ausw_HKR_B.TabIndex = 2
        Me.L_Ausw_HKR_B.Text = "HKR"
        '
        'TB_KR_B_Aus
        '
        Me.TB_KR_B_Aus.Location = New System.Drawing.Point(10, 17)
        Me.TB_KR_B_Aus.Name = "TB_KR_B_Aus"
        Me.TB_KR_B_Aus.Size = New System.Drawing.Size(100, 20)
        Me.TB_KR_B_Aus.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(280, 12)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "                               Fehler                  FP              Zeit  " & _
            "     FP/min.        Kämpfe"
        '
        'GB_KR_D
        '
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_K_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_K)
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_FP_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_FP)
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_SF)
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_MF)
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_LF)
        Me.GB_KR_D.Controls.Add(Me.TB_Ges_D_FGes)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_K_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_K)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_FP_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_FP)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_SF)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_MF)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_LF)
        Me.GB_KR_D.Controls.Add(Me.TB_AR_D_FGes)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_K_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_K)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_FP_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_Z)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_FP)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_SF)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_MF)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_LF)
        Me.GB_KR_D.Controls.Add(Me.TB_HKR_D_FGes)
        Me.GB_KR_D.Controls.Add(Me.L_Ausw_Ges_D)
        Me.GB_KR_D.Controls.Add(Me.L_Ausw_AR_D)
        Me.GB_KR_D.Controls.Add(Me.L_Ausw_HKR_D)
        Me.GB_KR_D.Controls.Add(Me.TB_KR_D_Aus)
        Me.GB_KR_D.Controls.Add(Me.Label12)
        Me.GB_KR_D.Location = New System.Drawing.Point(335, 156)
        Me.GB_KR_D.Name = "GB_KR_D"
        Me.GB_KR_D.Size = New System.Drawing.Size(305, 140)
        Me.GB_KR_D.TabIndex = 3
        Me.GB_KR_D.TabStop = False
        Me.GB_KR_D.Text = "Kampfrichter D"
        '
        'TB_Ges_D_K_Z
        '
        Me.TB_Ges_D_K_Z.Location = New System.Drawing.Point(268, 111)
        Me.TB_Ges_D_K_Z.Name = "TB_Ges_D_K_Z"
        Me.TB_Ges_D_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_D_K_Z.TabIndex = 31
        Me.TB_Ges_D_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_D_K
        '
        Me.TB_Ges_D_K.Location = New System.Drawing.Point(245, 111)
        Me.TB_Ges_D_K.Name = "TB_Ges_D_K"
        Me.TB_Ges_D_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_D_K.TabIndex = 30
        Me.TB_Ges_D_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_D_FP_Z
        '
        Me.TB_Ges_D_FP_Z.Location = New System.Drawing.Point(207, 111)
        Me.TB_Ges_D_FP_Z.Name = "TB_Ges_D_FP_Z"
        Me.TB_Ges_D_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_D_FP_Z.TabIndex = 29
        Me.TB_Ges_D_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_D_Z
        '
        Me.TB_Ges_D_Z.Location = New System.Drawing.Point(164, 111)
        Me.TB_Ges_D_Z.Name = "TB_Ges_D_Z"
        Me.TB_Ges_D_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_Ges_D_Z.TabIndex = 28
        Me.TB_Ges_D_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_D_FP
        '
        Me.TB_Ges_D_FP.Location = New System.Drawing.Point(130, 111)
        Me.TB_Ges_D_FP.Name = "TB_Ges_D_FP"
        Me.TB_Ges_D_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_D_FP.TabIndex = 27
        Me.TB_Ges_D_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_D_SF
        '
        Me.TB_Ges_D_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_D_SF.Location = New System.Drawing.Point(107, 111)
        Me.TB_Ges_D_SF.Name = "TB_Ges_D_SF"
        Me.TB_Ges_D_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_D_SF.TabIndex = 26
        Me.TB_Ges_D_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_D_MF
        '
        Me.TB_Ges_D_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_D_MF.Location = New System.Drawing.Point(90, 111)
        Me.TB_Ges_D_MF.Name = "TB_Ges_D_MF"
        Me.TB_Ges_D_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_D_MF.TabIndex = 25
        Me.TB_Ges_D_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_D_LF
        '
        Me.TB_Ges_D_LF.Location = New System.Drawing.Point(72, 111)
        Me.TB_Ges_D_LF.Name = "TB_Ges_D_LF"
        Me.TB_Ges_D_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_D_LF.TabIndex = 24
        Me.TB_Ges_D_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_D_FGes
        '
        Me.TB_Ges_D_FGes.Location = New System.Drawing.Point(44, 111)
        Me.TB_Ges_D_FGes.Name = "TB_Ges_D_FGes"
        Me.TB_Ges_D_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_D_FGes.TabIndex = 23
        Me.TB_Ges_D_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_K_Z
        '
        Me.TB_AR_D_K_Z.Location = New System.Drawing.Point(268, 85)
        Me.TB_AR_D_K_Z.Name = "TB_AR_D_K_Z"
        Me.TB_AR_D_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_D_K_Z.TabIndex = 22
        Me.TB_AR_D_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_K
        '
        Me.TB_AR_D_K.Location = New System.Drawing.Point(245, 85)
        Me.TB_AR_D_K.Name = "TB_AR_D_K"
        Me.TB_AR_D_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_D_K.TabIndex = 21
        Me.TB_AR_D_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_FP_Z
        '
        Me.TB_AR_D_FP_Z.Location = New System.Drawing.Point(207, 85)
        Me.TB_AR_D_FP_Z.Name = "TB_AR_D_FP_Z"
        Me.TB_AR_D_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_D_FP_Z.TabIndex = 20
        Me.TB_AR_D_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_Z
        '
        Me.TB_AR_D_Z.Location = New System.Drawing.Point(164, 85)
        Me.TB_AR_D_Z.Name = "TB_AR_D_Z"
        Me.TB_AR_D_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_AR_D_Z.TabIndex = 19
        Me.TB_AR_D_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_FP
        '
        Me.TB_AR_D_FP.Location = New System.Drawing.Point(130, 85)
        Me.TB_AR_D_FP.Name = "TB_AR_D_FP"
        Me.TB_AR_D_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_D_FP.TabIndex = 18
        Me.TB_AR_D_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_SF
        '
        Me.TB_AR_D_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_D_SF.Location = New System.Drawing.Point(107, 85)
        Me.TB_AR_D_SF.Name = "TB_AR_D_SF"
        Me.TB_AR_D_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_D_SF.TabIndex = 17
        Me.TB_AR_D_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_MF
        '
        Me.TB_AR_D_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_D_MF.Location = New System.Drawing.Point(90, 85)
        Me.TB_AR_D_MF.Name = "TB_AR_D_MF"
        Me.TB_AR_D_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_D_MF.TabIndex = 16
        Me.TB_AR_D_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_LF
        '
        Me.TB_AR_D_LF.Location = New System.Drawing.Point(72, 85)
        Me.TB_AR_D_LF.Name = "TB_AR_D_LF"
        Me.TB_AR_D_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_D_LF.TabIndex = 15
        Me.TB_AR_D_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_D_FGes
        '
        Me.TB_AR_D_FGes.Location = New System.Drawing.Point(44, 85)
        Me.TB_AR_D_FGes.Name = "TB_AR_D_FGes"
        Me.TB_AR_D_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_D_FGes.TabIndex = 14
        Me.TB_AR_D_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_K_Z
        '
        Me.TB_HKR_D_K_Z.Location = New System.Drawing.Point(268, 59)
        Me.TB_HKR_D_K_Z.Name = "TB_HKR_D_K_Z"
        Me.TB_HKR_D_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_D_K_Z.TabIndex = 13
        Me.TB_HKR_D_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_K
        '
        Me.TB_HKR_D_K.Location = New System.Drawing.Point(245, 59)
        Me.TB_HKR_D_K.Name = "TB_HKR_D_K"
        Me.TB_HKR_D_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_D_K.TabIndex = 12
        Me.TB_HKR_D_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_FP_Z
        '
        Me.TB_HKR_D_FP_Z.Location = New System.Drawing.Point(207, 59)
        Me.TB_HKR_D_FP_Z.Name = "TB_HKR_D_FP_Z"
        Me.TB_HKR_D_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_D_FP_Z.TabIndex = 11
        Me.TB_HKR_D_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_Z
        '
        Me.TB_HKR_D_Z.Location = New System.Drawing.Point(164, 59)
        Me.TB_HKR_D_Z.Name = "TB_HKR_D_Z"
        Me.TB_HKR_D_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_HKR_D_Z.TabIndex = 10
        Me.TB_HKR_D_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_FP
        '
        Me.TB_HKR_D_FP.Location = New System.Drawing.Point(130, 59)
        Me.TB_HKR_D_FP.Name = "TB_HKR_D_FP"
        Me.TB_HKR_D_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_D_FP.TabIndex = 9
        Me.TB_HKR_D_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_SF
        '
        Me.TB_HKR_D_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_D_SF.Location = New System.Drawing.Point(107, 59)
        Me.TB_HKR_D_SF.Name = "TB_HKR_D_SF"
        Me.TB_HKR_D_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_D_SF.TabIndex = 8
        Me.TB_HKR_D_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_MF
        '
        Me.TB_HKR_D_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_D_MF.Location = New System.Drawing.Point(90, 59)
        Me.TB_HKR_D_MF.Name = "TB_HKR_D_MF"
        Me.TB_HKR_D_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_D_MF.TabIndex = 7
        Me.TB_HKR_D_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_LF
        '
        Me.TB_HKR_D_LF.Location = New System.Drawing.Point(72, 59)
        Me.TB_HKR_D_LF.Name = "TB_HKR_D_LF"
        Me.TB_HKR_D_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_D_LF.TabIndex = 6
        Me.TB_HKR_D_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_D_FGes
        '
        Me.TB_HKR_D_FGes.Location = New System.Drawing.Point(44, 59)
        Me.TB_HKR_D_FGes.Name = "TB_HKR_D_FGes"
        Me.TB_HKR_D_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_D_FGes.TabIndex = 5
        Me.TB_HKR_D_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Ausw_Ges_D
        '
        Me.L_Ausw_Ges_D.AutoSize = True
        Me.L_Ausw_Ges_D.Location = New System.Drawing.Point(10, 114)
        Me.L_Ausw_Ges_D.Name = "L_Ausw_Ges_D"
        Me.L_Ausw_Ges_D.Size = New System.Drawing.Size(26, 13)
        Me.L_Ausw_Ges_D.TabIndex = 4
        Me.L_Ausw_Ges_D.Text = "Ges"
        '
        'L_Ausw_AR_D
        '
        Me.L_Ausw_AR_D.AutoSize = True
        Me.L_Ausw_AR_D.Location = New System.Drawing.Point(10, 88)
        Me.L_Ausw_AR_D.Name = "L_Ausw_AR_D"
        Me.L_Ausw_AR_D.Size = New System.Drawing.Size(22, 13)
        Me.L_Ausw_AR_D.TabIndex = 3
        Me.L_Ausw_AR_D.Text = "AR"
        '
        'L_Ausw_HKR_D
        '
        Me.L_Ausw_HKR_D.AutoSize = True
        Me.L_Ausw_HKR_D.Location = New System.Drawing.Point(10, 62)
        Me.L_Ausw_HKR_D.Name = "L_Ausw_HKR_D"
        Me.L_Ausw_HKR_D.Size = New System.Drawing.Size(30, 13)
        Me.L_Ausw_HKR_D.TabIndex = 2
        Me.L_Ausw_HKR_D.Text = "HKR"
        '
        'TB_KR_D_Aus
        '
        Me.TB_KR_D_Aus.Location = New System.Drawing.Point(10, 17)
        Me.TB_KR_D_Aus.Name = "TB_KR_D_Aus"
        Me.TB_KR_D_Aus.Size = New System.Drawing.Size(100, 20)
        Me.TB_KR_D_Aus.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(280, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "                               Fehler                  FP              Zeit  " & _
            "     FP/min.        Kämpfe"
        '
        'B_Aktual
        '
        Me.B_Aktual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Aktual.Location = New System.Drawing.Point(335, 404)
        Me.B_Aktual.Name = "B_Aktual"
        Me.B_Aktual.Size = New System.Drawing.Size(120, 38)
        Me.B_Aktual.TabIndex = 4
        Me.B_Aktual.Text = "Aktualisieren"
        Me.B_Aktual.UseVisualStyleBackColor = True
        '
        'B_Bemerk_KR
        '
        Me.B_Bemerk_KR.Location = New System.Drawing.Point(473, 404)
        Me.B_Bemerk_KR.Name = "B_Bemerk_KR"
        Me.B_Bemerk_KR.Size = New System.Drawing.Size(167, 23)
        Me.B_Bemerk_KR.TabIndex = 5
        Me.B_Bemerk_KR.Text = "Bemerkungen für KR eingeben"
        Me.B_Bemerk_KR.UseVisualStyleBackColor = True
        '
        'GB_KR_G
        '
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_K_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_K)
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_FP_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_FP)
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_SF)
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_MF)
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_LF)
        Me.GB_KR_G.Controls.Add(Me.TB_Ges_G_FGes)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_K_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_K)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_FP_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_FP)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_SF)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_MF)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_LF)
        Me.GB_KR_G.Controls.Add(Me.TB_AR_G_FGes)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_K_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_K)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_FP_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_Z)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_FP)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_SF)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_MF)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_LF)
        Me.GB_KR_G.Controls.Add(Me.TB_HKR_G_FGes)
        Me.GB_KR_G.Controls.Add(Me.L_Ausw_Ges_G)
        Me.GB_KR_G.Controls.Add(Me.L_Ausw_AR_G)
        Me.GB_KR_G.Controls.Add(Me.L_Ausw_HKR_G)
        Me.GB_KR_G.Controls.Add(Me.TB_KR_G_Aus)
        Me.GB_KR_G.Controls.Add(Me.Label16)
        Me.GB_KR_G.Location = New System.Drawing.Point(335, 448)
        Me.GB_KR_G.Name = "GB_KR_G"
        Me.GB_KR_G.Size = New System.Drawing.Size(305, 140)
        Me.GB_KR_G.TabIndex = 6
        Me.GB_KR_G.TabStop = False
        Me.GB_KR_G.Text = "Kampfrichter G"
        '
        'TB_Ges_G_K_Z
        '
        Me.TB_Ges_G_K_Z.Location = New System.Drawing.Point(268, 111)
        Me.TB_Ges_G_K_Z.Name = "TB_Ges_G_K_Z"
        Me.TB_Ges_G_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_G_K_Z.TabIndex = 31
        Me.TB_Ges_G_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_G_K
        '
        Me.TB_Ges_G_K.Location = New System.Drawing.Point(245, 111)
        Me.TB_Ges_G_K.Name = "TB_Ges_G_K"
        Me.TB_Ges_G_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_G_K.TabIndex = 30
        Me.TB_Ges_G_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_G_FP_Z
        '
        Me.TB_Ges_G_FP_Z.Location = New System.Drawing.Point(207, 111)
        Me.TB_Ges_G_FP_Z.Name = "TB_Ges_G_FP_Z"
        Me.TB_Ges_G_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_G_FP_Z.TabIndex = 29
        Me.TB_Ges_G_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_G_Z
        '
        Me.TB_Ges_G_Z.Location = New System.Drawing.Point(164, 111)
        Me.TB_Ges_G_Z.Name = "TB_Ges_G_Z"
        Me.TB_Ges_G_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_Ges_G_Z.TabIndex = 28
        Me.TB_Ges_G_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_G_FP
        '
        Me.TB_Ges_G_FP.Location = New System.Drawing.Point(130, 111)
        Me.TB_Ges_G_FP.Name = "TB_Ges_G_FP"
        Me.TB_Ges_G_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_G_FP.TabIndex = 27
        Me.TB_Ges_G_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_G_SF
        '
        Me.TB_Ges_G_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_G_SF.Location = New System.Drawing.Point(107, 111)
        Me.TB_Ges_G_SF.Name = "TB_Ges_G_SF"
        Me.TB_Ges_G_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_G_SF.TabIndex = 26
        Me.TB_Ges_G_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_G_MF
        '
        Me.TB_Ges_G_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_G_MF.Location = New System.Drawing.Point(90, 111)
        Me.TB_Ges_G_MF.Name = "TB_Ges_G_MF"
        Me.TB_Ges_G_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_G_MF.TabIndex = 25
        Me.TB_Ges_G_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_G_LF
        '
        Me.TB_Ges_G_LF.Location = New System.Drawing.Point(72, 111)
        Me.TB_Ges_G_LF.Name = "TB_Ges_G_LF"
        Me.TB_Ges_G_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_G_LF.TabIndex = 24
        Me.TB_Ges_G_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_G_FGes
        '
        Me.TB_Ges_G_FGes.Location = New System.Drawing.Point(44, 111)
        Me.TB_Ges_G_FGes.Name = "TB_Ges_G_FGes"
        Me.TB_Ges_G_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_G_FGes.TabIndex = 23
        Me.TB_Ges_G_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_K_Z
        '
        Me.TB_AR_G_K_Z.Location = New System.Drawing.Point(268, 85)
        Me.TB_AR_G_K_Z.Name = "TB_AR_G_K_Z"
        Me.TB_AR_G_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_G_K_Z.TabIndex = 22
        Me.TB_AR_G_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_K
        '
        Me.TB_AR_G_K.Location = New System.Drawing.Point(245, 85)
        Me.TB_AR_G_K.Name = "TB_AR_G_K"
        Me.TB_AR_G_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_G_K.TabIndex = 21
        Me.TB_AR_G_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_FP_Z
        '
        Me.TB_AR_G_FP_Z.Location = New System.Drawing.Point(207, 85)
        Me.TB_AR_G_FP_Z.Name = "TB_AR_G_FP_Z"
        Me.TB_AR_G_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_G_FP_Z.TabIndex = 20
        Me.TB_AR_G_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_Z
        '
        Me.TB_AR_G_Z.Location = New System.Drawing.Point(164, 85)
        Me.TB_AR_G_Z.Name = "TB_AR_G_Z"
        Me.TB_AR_G_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_AR_G_Z.TabIndex = 19
        Me.TB_AR_G_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_FP
        '
        Me.TB_AR_G_FP.Location = New System.Drawing.Point(130, 85)
        Me.TB_AR_G_FP.Name = "TB_AR_G_FP"
        Me.TB_AR_G_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_G_FP.TabIndex = 18
        Me.TB_AR_G_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_SF
        '
        Me.TB_AR_G_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_G_SF.Location = New System.Drawing.Point(107, 85)
        Me.TB_AR_G_SF.Name = "TB_AR_G_SF"
        Me.TB_AR_G_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_G_SF.TabIndex = 17
        Me.TB_AR_G_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_MF
        '
        Me.TB_AR_G_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_G_MF.Location = New System.Drawing.Point(90, 85)
        Me.TB_AR_G_MF.Name = "TB_AR_G_MF"
        Me.TB_AR_G_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_G_MF.TabIndex = 16
        Me.TB_AR_G_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_LF
        '
        Me.TB_AR_G_LF.Location = New System.Drawing.Point(72, 85)
        Me.TB_AR_G_LF.Name = "TB_AR_G_LF"
        Me.TB_AR_G_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_G_LF.TabIndex = 15
        Me.TB_AR_G_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_G_FGes
        '
        Me.TB_AR_G_FGes.Location = New System.Drawing.Point(44, 85)
        Me.TB_AR_G_FGes.Name = "TB_AR_G_FGes"
        Me.TB_AR_G_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_G_FGes.TabIndex = 14
        Me.TB_AR_G_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_K_Z
        '
        Me.TB_HKR_G_K_Z.Location = New System.Drawing.Point(268, 59)
        Me.TB_HKR_G_K_Z.Name = "TB_HKR_G_K_Z"
        Me.TB_HKR_G_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_G_K_Z.TabIndex = 13
        Me.TB_HKR_G_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_K
        '
        Me.TB_HKR_G_K.Location = New System.Drawing.Point(245, 59)
        Me.TB_HKR_G_K.Name = "TB_HKR_G_K"
        Me.TB_HKR_G_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_G_K.TabIndex = 12
        Me.TB_HKR_G_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_FP_Z
        '
        Me.TB_HKR_G_FP_Z.Location = New System.Drawing.Point(207, 59)
        Me.TB_HKR_G_FP_Z.Name = "TB_HKR_G_FP_Z"
        Me.TB_HKR_G_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_G_FP_Z.TabIndex = 11
        Me.TB_HKR_G_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_Z
        '
        Me.TB_HKR_G_Z.Location = New System.Drawing.Point(164, 59)
        Me.TB_HKR_G_Z.Name = "TB_HKR_G_Z"
        Me.TB_HKR_G_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_HKR_G_Z.TabIndex = 10
        Me.TB_HKR_G_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_FP
        '
        Me.TB_HKR_G_FP.Location = New System.Drawing.Point(130, 59)
        Me.TB_HKR_G_FP.Name = "TB_HKR_G_FP"
        Me.TB_HKR_G_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_G_FP.TabIndex = 9
        Me.TB_HKR_G_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_SF
        '
        Me.TB_HKR_G_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_G_SF.Location = New System.Drawing.Point(107, 59)
        Me.TB_HKR_G_SF.Name = "TB_HKR_G_SF"
        Me.TB_HKR_G_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_G_SF.TabIndex = 8
        Me.TB_HKR_G_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_MF
        '
        Me.TB_HKR_G_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_G_MF.Location = New System.Drawing.Point(90, 59)
        Me.TB_HKR_G_MF.Name = "TB_HKR_G_MF"
        Me.TB_HKR_G_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_G_MF.TabIndex = 7
        Me.TB_HKR_G_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_LF
        '
        Me.TB_HKR_G_LF.Location = New System.Drawing.Point(72, 59)
        Me.TB_HKR_G_LF.Name = "TB_HKR_G_LF"
        Me.TB_HKR_G_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_G_LF.TabIndex = 6
        Me.TB_HKR_G_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_G_FGes
        '
        Me.TB_HKR_G_FGes.Location = New System.Drawing.Point(44, 59)
        Me.TB_HKR_G_FGes.Name = "TB_HKR_G_FGes"
        Me.TB_HKR_G_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_G_FGes.TabIndex = 5
        Me.TB_HKR_G_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Ausw_Ges_G
        '
        Me.L_Ausw_Ges_G.AutoSize = True
        Me.L_Ausw_Ges_G.Location = New System.Drawing.Point(10, 114)
        Me.L_Ausw_Ges_G.Name = "L_Ausw_Ges_G"
        Me.L_Ausw_Ges_G.Size = New System.Drawing.Size(26, 13)
        Me.L_Ausw_Ges_G.TabIndex = 4
        Me.L_Ausw_Ges_G.Text = "Ges"
        '
        'L_Ausw_AR_G
        '
        Me.L_Ausw_AR_G.AutoSize = True
        Me.L_Ausw_AR_G.Location = New System.Drawing.Point(10, 88)
        Me.L_Ausw_AR_G.Name = "L_Ausw_AR_G"
        Me.L_Ausw_AR_G.Size = New System.Drawing.Size(22, 13)
        Me.L_Ausw_AR_G.TabIndex = 3
        Me.L_Ausw_AR_G.Text = "AR"
        '
        'L_Ausw_HKR_G
        '
        Me.L_Ausw_HKR_G.AutoSize = True
        Me.L_Ausw_HKR_G.Location = New System.Drawing.Point(10, 62)
        Me.L_Ausw_HKR_G.Name = "L_Ausw_HKR_G"
        Me.L_Ausw_HKR_G.Size = New System.Drawing.Size(30, 13)
        Me.L_Ausw_HKR_G.TabIndex = 2
        Me.L_Ausw_HKR_G.Text = "HKR"
        '
        'TB_KR_G_Aus
        '
        Me.TB_KR_G_Aus.Location = New System.Drawing.Point(10, 17)
        Me.TB_KR_G_Aus.Name = "TB_KR_G_Aus"
        Me.TB_KR_G_Aus.Size = New System.Drawing.Size(100, 20)
        Me.TB_KR_G_Aus.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(280, 12)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "                               Fehler                  FP              Zeit  " & _
            "     FP/min.        Kämpfe"
        '
        'GB_KR_E
        '
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_K_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_K)
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_FP_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_FP)
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_SF)
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_MF)
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_LF)
        Me.GB_KR_E.Controls.Add(Me.TB_Ges_E_FGes)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_K_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_K)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_FP_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_FP)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_SF)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_MF)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_LF)
        Me.GB_KR_E.Controls.Add(Me.TB_AR_E_FGes)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_K_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_K)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_FP_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_Z)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_FP)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_SF)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_MF)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_LF)
        Me.GB_KR_E.Controls.Add(Me.TB_HKR_E_FGes)
        Me.GB_KR_E.Controls.Add(Me.L_Ausw_Ges_E)
        Me.GB_KR_E.Controls.Add(Me.L_Ausw_AR_E)
        Me.GB_KR_E.Controls.Add(Me.L_Ausw_HKR_E)
        Me.GB_KR_E.Controls.Add(Me.TB_KR_E_Aus)
        Me.GB_KR_E.Controls.Add(Me.Label20)
        Me.GB_KR_E.Location = New System.Drawing.Point(10, 302)
        Me.GB_KR_E.Name = "GB_KR_E"
        Me.GB_KR_E.Size = New System.Drawing.Size(305, 140)
        Me.GB_KR_E.TabIndex = 7
        Me.GB_KR_E.TabStop = False
        Me.GB_KR_E.Text = "Kampfrichter E"
        '
        'TB_Ges_E_K_Z
        '
        Me.TB_Ges_E_K_Z.Location = New System.Drawing.Point(268, 111)
        Me.TB_Ges_E_K_Z.Name = "TB_Ges_E_K_Z"
        Me.TB_Ges_E_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_E_K_Z.TabIndex = 31
        Me.TB_Ges_E_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_E_K
        '
        Me.TB_Ges_E_K.Location = New System.Drawing.Point(245, 111)
        Me.TB_Ges_E_K.Name = "TB_Ges_E_K"
        Me.TB_Ges_E_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_E_K.TabIndex = 30
        Me.TB_Ges_E_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_E_FP_Z
        '
        Me.TB_Ges_E_FP_Z.Location = New System.Drawing.Point(207, 111)
        Me.TB_Ges_E_FP_Z.Name = "TB_Ges_E_FP_Z"
        Me.TB_Ges_E_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_E_FP_Z.TabIndex = 29
        Me.TB_Ges_E_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_E_Z
        '
        Me.TB_Ges_E_Z.Location = New System.Drawing.Point(164, 111)
        Me.TB_Ges_E_Z.Name = "TB_Ges_E_Z"
        Me.TB_Ges_E_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_Ges_E_Z.TabIndex = 28
        Me.TB_Ges_E_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_E_FP
        '
        Me.TB_Ges_E_FP.Location = New System.Drawing.Point(130, 111)
        Me.TB_Ges_E_FP.Name = "TB_Ges_E_FP"
        Me.TB_Ges_E_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_E_FP.TabIndex = 27
        Me.TB_Ges_E_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_E_SF
        '
        Me.TB_Ges_E_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_E_SF.Location = New System.Drawing.Point(107, 111)
        Me.TB_Ges_E_SF.Name = "TB_Ges_E_SF"
        Me.TB_Ges_E_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_E_SF.TabIndex = 26
        Me.TB_Ges_E_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_E_MF
        '
        Me.TB_Ges_E_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_E_MF.Location = New System.Drawing.Point(90, 111)
        Me.TB_Ges_E_MF.Name = "TB_Ges_E_MF"
        Me.TB_Ges_E_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_E_MF.TabIndex = 25
        Me.TB_Ges_E_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_E_LF
        '
        Me.TB_Ges_E_LF.Location = New System.Drawing.Point(72, 111)
        Me.TB_Ges_E_LF.Name = "TB_Ges_E_LF"
        Me.TB_Ges_E_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_E_LF.TabIndex = 24
        Me.TB_Ges_E_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_E_FGes
        '
        Me.TB_Ges_E_FGes.Location = New System.Drawing.Point(44, 111)
        Me.TB_Ges_E_FGes.Name = "TB_Ges_E_FGes"
        Me.TB_Ges_E_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_E_FGes.TabIndex = 23
        Me.TB_Ges_E_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_K_Z
        '
        Me.TB_AR_E_K_Z.Location = New System.Drawing.Point(268, 85)
        Me.TB_AR_E_K_Z.Name = "TB_AR_E_K_Z"
        Me.TB_AR_E_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_E_K_Z.TabIndex = 22
        Me.TB_AR_E_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_K
        '
        Me.TB_AR_E_K.Location = New System.Drawing.Point(245, 85)
        Me.TB_AR_E_K.Name = "TB_AR_E_K"
        Me.TB_AR_E_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_E_K.TabIndex = 21
        Me.TB_AR_E_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_FP_Z
        '
        Me.TB_AR_E_FP_Z.Location = New System.Drawing.Point(207, 85)
        Me.TB_AR_E_FP_Z.Name = "TB_AR_E_FP_Z"
        Me.TB_AR_E_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_E_FP_Z.TabIndex = 20
        Me.TB_AR_E_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_Z
        '
        Me.TB_AR_E_Z.Location = New System.Drawing.Point(164, 85)
        Me.TB_AR_E_Z.Name = "TB_AR_E_Z"
        Me.TB_AR_E_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_AR_E_Z.TabIndex = 19
        Me.TB_AR_E_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_FP
        '
        Me.TB_AR_E_FP.Location = New System.Drawing.Point(130, 85)
        Me.TB_AR_E_FP.Name = "TB_AR_E_FP"
        Me.TB_AR_E_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_E_FP.TabIndex = 18
        Me.TB_AR_E_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_SF
        '
        Me.TB_AR_E_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_E_SF.Location = New System.Drawing.Point(107, 85)
        Me.TB_AR_E_SF.Name = "TB_AR_E_SF"
        Me.TB_AR_E_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_E_SF.TabIndex = 17
        Me.TB_AR_E_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_MF
        '
        Me.TB_AR_E_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_E_MF.Location = New System.Drawing.Point(90, 85)
        Me.TB_AR_E_MF.Name = "TB_AR_E_MF"
        Me.TB_AR_E_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_E_MF.TabIndex = 16
        Me.TB_AR_E_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_LF
        '
        Me.TB_AR_E_LF.Location = New System.Drawing.Point(72, 85)
        Me.TB_AR_E_LF.Name = "TB_AR_E_LF"
        Me.TB_AR_E_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_E_LF.TabIndex = 15
        Me.TB_AR_E_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_E_FGes
        '
        Me.TB_AR_E_FGes.Location = New System.Drawing.Point(44, 85)
        Me.TB_AR_E_FGes.Name = "TB_AR_E_FGes"
        Me.TB_AR_E_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_E_FGes.TabIndex = 14
        Me.TB_AR_E_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_K_Z
        '
        Me.TB_HKR_E_K_Z.Location = New System.Drawing.Point(268, 59)
        Me.TB_HKR_E_K_Z.Name = "TB_HKR_E_K_Z"
        Me.TB_HKR_E_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_E_K_Z.TabIndex = 13
        Me.TB_HKR_E_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_K
        '
        Me.TB_HKR_E_K.Location = New System.Drawing.Point(245, 59)
        Me.TB_HKR_E_K.Name = "TB_HKR_E_K"
        Me.TB_HKR_E_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_E_K.TabIndex = 12
        Me.TB_HKR_E_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_FP_Z
        '
        Me.TB_HKR_E_FP_Z.Location = New System.Drawing.Point(207, 59)
        Me.TB_HKR_E_FP_Z.Name = "TB_HKR_E_FP_Z"
        Me.TB_HKR_E_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_E_FP_Z.TabIndex = 11
        Me.TB_HKR_E_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_Z
        '
        Me.TB_HKR_E_Z.Location = New System.Drawing.Point(164, 59)
        Me.TB_HKR_E_Z.Name = "TB_HKR_E_Z"
        Me.TB_HKR_E_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_HKR_E_Z.TabIndex = 10
        Me.TB_HKR_E_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_FP
        '
        Me.TB_HKR_E_FP.Location = New System.Drawing.Point(130, 59)
        Me.TB_HKR_E_FP.Name = "TB_HKR_E_FP"
        Me.TB_HKR_E_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_E_FP.TabIndex = 9
        Me.TB_HKR_E_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_SF
        '
        Me.TB_HKR_E_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_E_SF.Location = New System.Drawing.Point(107, 59)
        Me.TB_HKR_E_SF.Name = "TB_HKR_E_SF"
        Me.TB_HKR_E_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_E_SF.TabIndex = 8
        Me.TB_HKR_E_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_MF
        '
        Me.TB_HKR_E_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_E_MF.Location = New System.Drawing.Point(90, 59)
        Me.TB_HKR_E_MF.Name = "TB_HKR_E_MF"
        Me.TB_HKR_E_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_E_MF.TabIndex = 7
        Me.TB_HKR_E_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_LF
        '
        Me.TB_HKR_E_LF.Location = New System.Drawing.Point(72, 59)
        Me.TB_HKR_E_LF.Name = "TB_HKR_E_LF"
        Me.TB_HKR_E_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_E_LF.TabIndex = 6
        Me.TB_HKR_E_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_E_FGes
        '
        Me.TB_HKR_E_FGes.Location = New System.Drawing.Point(44, 59)
        Me.TB_HKR_E_FGes.Name = "TB_HKR_E_FGes"
        Me.TB_HKR_E_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_E_FGes.TabIndex = 5
        Me.TB_HKR_E_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Ausw_Ges_E
        '
        Me.L_Ausw_Ges_E.AutoSize = True
        Me.L_Ausw_Ges_E.Location = New System.Drawing.Point(10, 114)
        Me.L_Ausw_Ges_E.Name = "L_Ausw_Ges_E"
        Me.L_Ausw_Ges_E.Size = New System.Drawing.Size(26, 13)
        Me.L_Ausw_Ges_E.TabIndex = 4
        Me.L_Ausw_Ges_E.Text = "Ges"
        '
        'L_Ausw_AR_E
        '
        Me.L_Ausw_AR_E.AutoSize = True
        Me.L_Ausw_AR_E.Location = New System.Drawing.Point(10, 88)
        Me.L_Ausw_AR_E.Name = "L_Ausw_AR_E"
        Me.L_Ausw_AR_E.Size = New System.Drawing.Size(22, 13)
        Me.L_Ausw_AR_E.TabIndex = 3
        Me.L_Ausw_AR_E.Text = "AR"
        '
        'L_Ausw_HKR_E
        '
        Me.L_Ausw_HKR_E.AutoSize = True
        Me.L_Ausw_HKR_E.Location = New System.Drawing.Point(10, 62)
        Me.L_Ausw_HKR_E.Name = "L_Ausw_HKR_E"
        Me.L_Ausw_HKR_E.Size = New System.Drawing.Size(30, 13)
        Me.L_Ausw_HKR_E.TabIndex = 2
        Me.L_Ausw_HKR_E.Text = "HKR"
        '
        'TB_KR_E_Aus
        '
        Me.TB_KR_E_Aus.Location = New System.Drawing.Point(10, 17)
        Me.TB_KR_E_Aus.Name = "TB_KR_E_Aus"
        Me.TB_KR_E_Aus.Size = New System.Drawing.Size(100, 20)
        Me.TB_KR_E_Aus.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(280, 12)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "                               Fehler                  FP              Zeit  " & _
            "     FP/min.        Kämpfe"
        '
        'GB_KR_F
        '
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_K_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_K)
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_FP_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_FP)
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_SF)
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_MF)
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_LF)
        Me.GB_KR_F.Controls.Add(Me.TB_Ges_F_FGes)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_K_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_K)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_FP_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_FP)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_SF)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_MF)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_LF)
        Me.GB_KR_F.Controls.Add(Me.TB_AR_F_FGes)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_K_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_K)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_FP_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_Z)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_FP)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_SF)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_MF)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_LF)
        Me.GB_KR_F.Controls.Add(Me.TB_HKR_F_FGes)
        Me.GB_KR_F.Controls.Add(Me.L_Ausw_Ges_F)
        Me.GB_KR_F.Controls.Add(Me.L_Ausw_AR_F)
        Me.GB_KR_F.Controls.Add(Me.L_Ausw_HKR_F)
        Me.GB_KR_F.Controls.Add(Me.TB_KR_F_Aus)
        Me.GB_KR_F.Controls.Add(Me.Label24)
        Me.GB_KR_F.Location = New System.Drawing.Point(10, 448)
        Me.GB_KR_F.Name = "GB_KR_F"
        Me.GB_KR_F.Size = New System.Drawing.Size(305, 140)
        Me.GB_KR_F.TabIndex = 8
        Me.GB_KR_F.TabStop = False
        Me.GB_KR_F.Text = "Kampfrichter F"
        '
        'TB_Ges_F_K_Z
        '
        Me.TB_Ges_F_K_Z.Location = New System.Drawing.Point(268, 111)
        Me.TB_Ges_F_K_Z.Name = "TB_Ges_F_K_Z"
        Me.TB_Ges_F_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_F_K_Z.TabIndex = 31
        Me.TB_Ges_F_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_F_K
        '
        Me.TB_Ges_F_K.Location = New System.Drawing.Point(245, 111)
        Me.TB_Ges_F_K.Name = "TB_Ges_F_K"
        Me.TB_Ges_F_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_F_K.TabIndex = 30
        Me.TB_Ges_F_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_F_FP_Z
        '
        Me.TB_Ges_F_FP_Z.Location = New System.Drawing.Point(207, 111)
        Me.TB_Ges_F_FP_Z.Name = "TB_Ges_F_FP_Z"
        Me.TB_Ges_F_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_Ges_F_FP_Z.TabIndex = 29
        Me.TB_Ges_F_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_F_Z
        '
        Me.TB_Ges_F_Z.Location = New System.Drawing.Point(164, 111)
        Me.TB_Ges_F_Z.Name = "TB_Ges_F_Z"
        Me.TB_Ges_F_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_Ges_F_Z.TabIndex = 28
        Me.TB_Ges_F_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_F_FP
        '
        Me.TB_Ges_F_FP.Location = New System.Drawing.Point(130, 111)
        Me.TB_Ges_F_FP.Name = "TB_Ges_F_FP"
        Me.TB_Ges_F_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_F_FP.TabIndex = 27
        Me.TB_Ges_F_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_F_SF
        '
        Me.TB_Ges_F_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_F_SF.Location = New System.Drawing.Point(107, 111)
        Me.TB_Ges_F_SF.Name = "TB_Ges_F_SF"
        Me.TB_Ges_F_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_F_SF.TabIndex = 26
        Me.TB_Ges_F_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_F_MF
        '
        Me.TB_Ges_F_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_Ges_F_MF.Location = New System.Drawing.Point(90, 111)
        Me.TB_Ges_F_MF.Name = "TB_Ges_F_MF"
        Me.TB_Ges_F_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_F_MF.TabIndex = 25
        Me.TB_Ges_F_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_F_LF
        '
        Me.TB_Ges_F_LF.Location = New System.Drawing.Point(72, 111)
        Me.TB_Ges_F_LF.Name = "TB_Ges_F_LF"
        Me.TB_Ges_F_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_Ges_F_LF.TabIndex = 24
        Me.TB_Ges_F_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Ges_F_FGes
        '
        Me.TB_Ges_F_FGes.Location = New System.Drawing.Point(44, 111)
        Me.TB_Ges_F_FGes.Name = "TB_Ges_F_FGes"
        Me.TB_Ges_F_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_Ges_F_FGes.TabIndex = 23
        Me.TB_Ges_F_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_K_Z
        '
        Me.TB_AR_F_K_Z.Location = New System.Drawing.Point(268, 85)
        Me.TB_AR_F_K_Z.Name = "TB_AR_F_K_Z"
        Me.TB_AR_F_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_F_K_Z.TabIndex = 22
        Me.TB_AR_F_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_K
        '
        Me.TB_AR_F_K.Location = New System.Drawing.Point(245, 85)
        Me.TB_AR_F_K.Name = "TB_AR_F_K"
        Me.TB_AR_F_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_F_K.TabIndex = 21
        Me.TB_AR_F_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_FP_Z
        '
        Me.TB_AR_F_FP_Z.Location = New System.Drawing.Point(207, 85)
        Me.TB_AR_F_FP_Z.Name = "TB_AR_F_FP_Z"
        Me.TB_AR_F_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_AR_F_FP_Z.TabIndex = 20
        Me.TB_AR_F_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_Z
        '
        Me.TB_AR_F_Z.Location = New System.Drawing.Point(164, 85)
        Me.TB_AR_F_Z.Name = "TB_AR_F_Z"
        Me.TB_AR_F_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_AR_F_Z.TabIndex = 19
        Me.TB_AR_F_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_FP
        '
        Me.TB_AR_F_FP.Location = New System.Drawing.Point(130, 85)
        Me.TB_AR_F_FP.Name = "TB_AR_F_FP"
        Me.TB_AR_F_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_F_FP.TabIndex = 18
        Me.TB_AR_F_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_SF
        '
        Me.TB_AR_F_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_F_SF.Location = New System.Drawing.Point(107, 85)
        Me.TB_AR_F_SF.Name = "TB_AR_F_SF"
        Me.TB_AR_F_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_F_SF.TabIndex = 17
        Me.TB_AR_F_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_MF
        '
        Me.TB_AR_F_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_AR_F_MF.Location = New System.Drawing.Point(90, 85)
        Me.TB_AR_F_MF.Name = "TB_AR_F_MF"
        Me.TB_AR_F_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_F_MF.TabIndex = 16
        Me.TB_AR_F_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_LF
        '
        Me.TB_AR_F_LF.Location = New System.Drawing.Point(72, 85)
        Me.TB_AR_F_LF.Name = "TB_AR_F_LF"
        Me.TB_AR_F_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_AR_F_LF.TabIndex = 15
        Me.TB_AR_F_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AR_F_FGes
        '
        Me.TB_AR_F_FGes.Location = New System.Drawing.Point(44, 85)
        Me.TB_AR_F_FGes.Name = "TB_AR_F_FGes"
        Me.TB_AR_F_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_AR_F_FGes.TabIndex = 14
        Me.TB_AR_F_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_K_Z
        '
        Me.TB_HKR_F_K_Z.Location = New System.Drawing.Point(268, 59)
        Me.TB_HKR_F_K_Z.Name = "TB_HKR_F_K_Z"
        Me.TB_HKR_F_K_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_F_K_Z.TabIndex = 13
        Me.TB_HKR_F_K_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_K
        '
        Me.TB_HKR_F_K.Location = New System.Drawing.Point(245, 59)
        Me.TB_HKR_F_K.Name = "TB_HKR_F_K"
        Me.TB_HKR_F_K.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_F_K.TabIndex = 12
        Me.TB_HKR_F_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_FP_Z
        '
        Me.TB_HKR_F_FP_Z.Location = New System.Drawing.Point(207, 59)
        Me.TB_HKR_F_FP_Z.Name = "TB_HKR_F_FP_Z"
        Me.TB_HKR_F_FP_Z.Size = New System.Drawing.Size(30, 20)
        Me.TB_HKR_F_FP_Z.TabIndex = 11
        Me.TB_HKR_F_FP_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_Z
        '
        Me.TB_HKR_F_Z.Location = New System.Drawing.Point(164, 59)
        Me.TB_HKR_F_Z.Name = "TB_HKR_F_Z"
        Me.TB_HKR_F_Z.Size = New System.Drawing.Size(40, 20)
        Me.TB_HKR_F_Z.TabIndex = 10
        Me.TB_HKR_F_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_FP
        '
        Me.TB_HKR_F_FP.Location = New System.Drawing.Point(130, 59)
        Me.TB_HKR_F_FP.Name = "TB_HKR_F_FP"
        Me.TB_HKR_F_FP.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_F_FP.TabIndex = 9
        Me.TB_HKR_F_FP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_SF
        '
        Me.TB_HKR_F_SF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_F_SF.Location = New System.Drawing.Point(107, 59)
        Me.TB_HKR_F_SF.Name = "TB_HKR_F_SF"
        Me.TB_HKR_F_SF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_F_SF.TabIndex = 8
        Me.TB_HKR_F_SF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_MF
        '
        Me.TB_HKR_F_MF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_HKR_F_MF.Location = New System.Drawing.Point(90, 59)
        Me.TB_HKR_F_MF.Name = "TB_HKR_F_MF"
        Me.TB_HKR_F_MF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_F_MF.TabIndex = 7
        Me.TB_HKR_F_MF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_LF
        '
        Me.TB_HKR_F_LF.Location = New System.Drawing.Point(72, 59)
        Me.TB_HKR_F_LF.Name = "TB_HKR_F_LF"
        Me.TB_HKR_F_LF.Size = New System.Drawing.Size(20, 20)
        Me.TB_HKR_F_LF.TabIndex = 6
        Me.TB_HKR_F_LF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_HKR_F_FGes
        '
        Me.TB_HKR_F_FGes.Location = New System.Drawing.Point(44, 59)
        Me.TB_HKR_F_FGes.Name = "TB_HKR_F_FGes"
        Me.TB_HKR_F_FGes.Size = New System.Drawing.Size(25, 20)
        Me.TB_HKR_F_FGes.TabIndex = 5
        Me.TB_HKR_F_FGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Ausw_Ges_F
        '
        Me.L_Ausw_Ges_F.AutoSize = True
        Me.L_Ausw_Ges_F.Location = New System.Drawing.Point(10, 114)
        Me.L_Ausw_Ges_F.Name = "L_Ausw_Ges_F"
        Me.L_Ausw_Ges_F.Size = New System.Drawing.Size(26, 13)
        Me.L_Ausw_Ges_F.TabIndex = 4
        Me.L_Ausw_Ges_F.Text = "Ges"
        '
        'L_Ausw_AR_F
        '
        Me.L_Ausw_AR_F.AutoSize = True
        Me.L_Ausw_AR_F.Location = New System.Drawing.Point(10, 88)
        Me.L_Ausw_AR_F.Name = "L_Ausw_AR_F"
        Me.L_Ausw_AR_F.Size = New System.Drawing.Size(22, 13)
        Me.L_Ausw_AR_F.TabIndex = 3
        Me.L_Ausw_AR_F.Text = "AR"
        '
        'L_Ausw_HKR_F
        '
        Me.L_Ausw_HKR_F.AutoSize = True
        Me.L_Ausw_HKR_F.Location = New System.Drawing.Point(10, 62)
        Me.L_Ausw_HKR_F.Name = "L_Ausw_HKR_F"
        Me.L_Ausw_HKR_F.Size = New System.Drawing.Size(30, 13)
        Me.L_Ausw_HKR_F.TabIndex = 2
        Me.L_Ausw_HKR_F.Text = "HKR"
        '
        'TB_KR_F_Aus
        '
        Me.TB_KR_F_Aus.Location = New System.Drawing.Point(10, 17)
        Me.TB_KR_F_Aus.Name = "TB_KR_F_Aus"
        Me.TB_KR_F_Aus.Size = New System.Drawing.Size(100, 20)
        Me.TB_KR_F_Aus.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(280, 12)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "                               Fehler                  FP              Zeit  " & _
            "     FP/min.        Kämpfe"
        '
        'GB_Leg_Aus
        '
        Me.GB_Leg_Aus.Controls.Add(Me.L_Leg_Note)
        Me.GB_Leg_Aus.Controls.Add(Me.TB_Leg_FP5)
        Me.GB_Leg_Aus.Controls.Add(Me.TB_Leg_FP4)
        Me.GB_Leg_Aus.Controls.Add(Me.TB_Leg_FP3)
        Me.GB_Leg_Aus.Controls.Add(Me.TB_Leg_FP2)
        Me.GB_Leg_Aus.Controls.Add(Me.TB_Leg_FP1)
        Me.GB_Leg_Aus.Controls.Add(Me.L_Leg_FP_Z)
        Me.GB_Leg_Aus.Controls.Add(Me.TB_Leg_Z2)
        Me.GB_Leg_Aus.Controls.Add(Me.L_Leg_Z_Ges)
        Me.GB_Leg_Aus.Controls.Add(Me.L_Leg_Z_HKR)
        Me.GB_Leg_Aus.Controls.Add(Me.TB_Leg_Z1)
        Me.GB_Leg_Aus.Location = New System.Drawing.Point(337, 302)
        Me.GB_Leg_Aus.Name = "GB_Leg_Aus"
        Me.GB_Leg_Aus.Size = New System.Drawing.Size(295, 97)
        Me.GB_Leg_Aus.TabIndex = 9
        Me.GB_Leg_Aus.TabStop = False
        Me.GB_Leg_Aus.Text = "Legende"
        '
        'L_Leg_Note
        '
        Me.L_Leg_Note.AutoSize = True
        Me.L_Leg_Note.Location = New System.Drawing.Point(58, 20)
        Me.L_Leg_Note.Name = "L_Leg_Note"
        Me.L_Leg_Note.Size = New System.Drawing.Size(219, 13)
        Me.L_Leg_Note.TabIndex = 17
        Me.L_Leg_Note.Text = "Note      1            2            3           4            5"
        '
        'TB_Leg_FP5
        '
        Me.TB_Leg_FP5.BackColor = System.Drawing.Color.Red
        Me.TB_Leg_FP5.Location = New System.Drawing.Point(252, 40)
        Me.TB_Leg_FP5.Name = "TB_Leg_FP5"
        Me.TB_Leg_FP5.Size = New System.Drawing.Size(36, 20)
        Me.TB_Leg_FP5.TabIndex = 16
        Me.TB_Leg_FP5.Text = "> 1.50"
        Me.TB_Leg_FP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Leg_FP4
        '
        Me.TB_Leg_FP4.BackColor = System.Drawing.Color.Orange
        Me.TB_Leg_FP4.Location = New System.Drawing.Point(211, 40)
        Me.TB_Leg_FP4.Name = "TB_Leg_FP4"
        Me.TB_Leg_FP4.Size = New System.Drawing.Size(36, 20)
        Me.TB_Leg_FP4.TabIndex = 15
        Me.TB_Leg_FP4.Text = "< 1.50"
        Me.TB_Leg_FP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Leg_FP3
        '
        Me.TB_Leg_FP3.BackColor = System.Drawing.Color.Yellow
        Me.TB_Leg_FP3.Location = New System.Drawing.Point(170, 40)
        Me.TB_Leg_FP3.Name = "TB_Leg_FP3"
        Me.TB_Leg_FP3.Size = New System.Drawing.Size(36, 20)
        Me.TB_Leg_FP3.TabIndex = 14
        Me.TB_Leg_FP3.Text = "< 1.00"
        Me.TB_Leg_FP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Leg_FP2
        '
        Me.TB_Leg_FP2.BackColor = System.Drawing.Color.PaleGreen
        Me.TB_Leg_FP2.Location = New System.Drawing.Point(129, 40)
        Me.TB_Leg_FP2.Name = "TB_Leg_FP2"
        Me.TB_Leg_FP2.Size = New System.Drawing.Size(36, 20)
        Me.TB_Leg_FP2.TabIndex = 13
        Me.TB_Leg_FP2.Text = "< 0.50"
        Me.TB_Leg_FP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Leg_FP1
        '
        Me.TB_Leg_FP1.BackColor = System.Drawing.Color.Lime
        Me.TB_Leg_FP1.Location = New System.Drawing.Point(88, 40)
        Me.TB_Leg_FP1.Name = "TB_Leg_FP1"
        Me.TB_Leg_FP1.Size = New System.Drawing.Size(36, 20)
        Me.TB_Leg_FP1.TabIndex = 12
        Me.TB_Leg_FP1.Text = "< 0.25"
        Me.TB_Leg_FP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Leg_FP_Z
        '
        Me.L_Leg_FP_Z.AutoSize = True
        Me.L_Leg_FP_Z.Location = New System.Drawing.Point(8, 43)
        Me.L_Leg_FP_Z.Name = "L_Leg_FP_Z"
        Me.L_Leg_FP_Z.Size = New System.Drawing.Size(50, 13)
        Me.L_Leg_FP_Z.TabIndex = 4
        Me.L_Leg_FP_Z.Text = "FP / min."
        '
        'TB_Leg_Z2
        '
        Me.TB_Leg_Z2.BackColor = System.Drawing.Color.Silver
        Me.TB_Leg_Z2.Location = New System.Drawing.Point(243, 69)
        Me.TB_Leg_Z2.Name = "TB_Leg_Z2"
        Me.TB_Leg_Z2.Size = New System.Drawing.Size(45, 20)
        Me.TB_Leg_Z2.TabIndex = 3
        Me.TB_Leg_Z2.Text = "< 20:00"
        '
        'L_Leg_Z_Ges
        '
        Me.L_Leg_Z_Ges.AutoSize = True
        Me.L_Leg_Z_Ges.Location = New System.Drawing.Point(171, 72)
        Me.L_Leg_Z_Ges.Name = "L_Leg_Z_Ges"
        Me.L_Leg_Z_Ges.Size = New System.Drawing.Size(64, 13)
        Me.L_Leg_Z_Ges.TabIndex = 2
        Me.L_Leg_Z_Ges.Text = "Zeit Gesamt"
        '
        'L_Leg_Z_HKR
        '
        Me.L_Leg_Z_HKR.AutoSize = True
        Me.L_Leg_Z_HKR.Location = New System.Drawing.Point(8, 72)
        Me.L_Leg_Z_HKR.Name = "L_Leg_Z_HKR"
        Me.L_Leg_Z_HKR.Size = New System.Drawing.Size(71, 13)
        Me.L_Leg_Z_HKR.TabIndex = 1
        Me.L_Leg_Z_HKR.Text = "Zeit HKR/AR"
        '
        'TB_Leg_Z1
        '
        Me.TB_Leg_Z1.BackColor = System.Drawing.Color.Silver
        Me.TB_Leg_Z1.Location = New System.Drawing.Point(88, 69)
        Me.TB_Leg_Z1.Name = "TB_Leg_Z1"
        Me.TB_Leg_Z1.Size = New System.Drawing.Size(45, 20)
        Me.TB_Leg_Z1.TabIndex = 0
        Me.TB_Leg_Z1.Text = "< 10:00"
        '
        'L_copyright3
        '
        Me.L_copyright3.AutoSize = True
        Me.L_copyright3.Location = New System.Drawing.Point(477, 432)
        Me.L_copyright3.Name = "L_copyright3"
        Me.L_copyright3.Size = New System.Drawing.Size(163, 13)
        Me.L_copyright3.TabIndex = 35
        Me.L_copyright3.Text = "copyright by Max Mustermann 2009"
        Me.L_copyright3.Visible = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 594)
        Me.Controls.Add(Me.L_copyright3)
        Me.Controls.Add(Me.GB_Leg_Aus)
        Me.Controls.Add(Me.GB_KR_F)
        Me.Controls.Add(Me.GB_KR_E)
        Me.Controls.Add(Me.GB_KR_G)
        Me.Controls.Add(Me.B_Bemerk_KR)
        Me.Controls.Add(Me.B_Aktual)
        Me.Controls.Add(Me.GB_KR_D)
        Me.Controls.Add(Me.GB_KR_B)
        Me.Controls.Add(Me.GB_KR_C)
        Me.Controls.Add(Me.GB_KR_A)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(350, 100)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Auswertung"
        Me.GB_KR_A.ResumeLayout(False)
        Me.GB_KR_A.PerformLayout()
        Me.GB_KR_C.ResumeLayout(False)
        Me.GB_KR_C.PerformLayout()
        Me.GB_KR_B.ResumeLayout(False)
        Me.GB_KR_B.PerformLayout()
        Me.GB_KR_D.ResumeLayout(False)
        Me.GB_KR_D.PerformLayout()
        Me.GB_KR_G.ResumeLayout(False)
        Me.GB_KR_G.PerformLayout()
        Me.GB_KR_E.ResumeLayout(False)
        Me.GB_KR_E.PerformLayout()
        Me.GB_KR_F.ResumeLayout(False)
        Me.GB_KR_F.PerformLayout()
        Me.GB_Leg_Aus.ResumeLayout(False)
        Me.GB_Leg_Aus.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#Region "Vom Windows Form-Designer generierter Code"

    Friend WithEvents GB_KR_A As System.Windows.Forms.GroupBox
    Friend WithEvents TB_KR_A_Aus As System.Windows.Forms.TextBox
    Friend WithEvents L_Ausw_KR_A As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_Ges_A As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_AR_A As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_HKR_A As System.Windows.Forms.Label
    Friend WithEvents TB_HKR_A_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_A_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_A_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_A_FGes As System.Windows.Forms.TextBox
    Friend WithEvents GB_KR_C As System.Windows.Forms.GroupBox
    Friend WithEvents TB_Ges_C_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_C_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_C_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_C_FGes As System.Windows.Forms.TextBox
    Friend WithEvents L_Ausw_Ges_C As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_AR_C As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_HKR_C As System.Windows.Forms.Label
    Friend WithEvents TB_KR_C_Aus As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GB_KR_B As System.Windows.Forms.GroupBox
    Friend WithEvents TB_Ges_B_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_FP_Z As System.Windows.Forms.TextBox
#End Region


    Friend WithEvents TB_Ges_B_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_B_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_B_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_B_FGes As System.Windows.Forms.TextBox
    Friend WithEvents L_Ausw_Ges_B As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_AR_B As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_HKR_B As System.Windows.Forms.Label
    Friend WithEvents TB_KR_B_Aus As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents GB_KR_D As GroupBox
    Friend WithEvents TB_Ges_D_K_Z As TextBox
    Friend WithEvents TB_Ges_D_K As TextBox
    Friend WithEvents TB_Ges_D_FP_Z As TextBox
    Friend WithEvents TB_Ges_D_Z As TextBox
    Friend WithEvents TB_Ges_D_FP As TextBox
    Friend WithEvents TB_Ges_D_SF As TextBox
    Friend WithEvents TB_Ges_D_MF As TextBox
    Friend WithEvents TB_Ges_D_LF As TextBox
    Friend WithEvents TB_Ges_D_FGes As TextBox
    Friend WithEvents TB_AR_D_K_Z As TextBox
    Friend WithEvents TB_AR_D_K As TextBox
    Friend WithEvents TB_AR_D_FP_Z As TextBox
    Friend WithEvents TB_AR_D_Z As TextBox
    Friend WithEvents TB_AR_D_FP As TextBox
    Friend WithEvents TB_AR_D_SF As TextBox
    Friend WithEvents TB_AR_D_MF As TextBox
    Friend WithEvents TB_AR_D_LF As TextBox
    Friend WithEvents TB_AR_D_FGes As TextBox
    Friend WithEvents TB_HKR_D_K_Z As TextBox
    Friend WithEvents TB_HKR_D_K As TextBox
    Friend WithEvents TB_HKR_D_FP_Z As TextBox
    Friend WithEvents TB_HKR_D_Z As TextBox
    Friend WithEvents TB_HKR_D_FP As TextBox
    Friend WithEvents TB_HKR_D_SF As TextBox
    Friend WithEvents TB_HKR_D_MF As TextBox
    Friend WithEvents TB_HKR_D_LF As TextBox
    Friend WithEvents TB_HKR_D_FGes As TextBox
    Friend WithEvents L_Ausw_Ges_D As Label
    Friend WithEvents L_Ausw_AR_D As Label
    Friend WithEvents L_Ausw_HKR_D As Label
    Friend WithEvents TB_KR_D_Aus As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents B_Aktual As Button
    Friend WithEvents B_Bemerk_KR As Button
    Friend WithEvents GB_KR_G As GroupBox
    Friend WithEvents TB_Ges_G_K_Z As TextBox
    Friend WithEvents TB_Ges_G_K As TextBox
    Friend WithEvents TB_Ges_G_FP_Z As TextBox
    Friend WithEvents TB_Ges_G_Z As TextBox

    Friend WithEvents TB_Ges_G_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_G_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_G_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_G_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_G_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_G_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_G_FGes As System.Windows.Forms.TextBox
    Friend WithEvents L_Ausw_Ges_G As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_AR_G As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_HKR_G As System.Windows.Forms.Label
    Friend WithEvents TB_KR_G_Aus As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GB_KR_E As System.Windows.Forms.GroupBox
    Friend WithEvents TB_Ges_E_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_E_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_E_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_E_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_E_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_E_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_E_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_E_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_E_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_AR_E_FGes As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_LF As System.Windows.Forms.TextBox
    Friend WithEvents TB_HKR_E_FGes As System.Windows.Forms.TextBox
    Friend WithEvents L_Ausw_Ges_E As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_AR_E As System.Windows.Forms.Label
    Friend WithEvents L_Ausw_HKR_E As System.Windows.Forms.Label
    Friend WithEvents TB_KR_E_Aus As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GB_KR_F As System.Windows.Forms.GroupBox
    Friend WithEvents TB_Ges_F_K_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_F_K As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_F_FP_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_F_Z As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_F_FP As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_F_SF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_F_MF As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ges_F_LF As System.Windows.Forms.TextBox

End Class
