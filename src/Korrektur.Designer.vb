<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Korrektur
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Korrektur))
        Me.B_Korr_KR_Paarung = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.B_Korr_best_Kampf = New System.Windows.Forms.Button()
        Me.B_Korr_letzt_Kampf = New System.Windows.Forms.Button()
        Me.B_Korr_akt_Kampf = New System.Windows.Forms.Button()
        Me.B_Korr_OK = New System.Windows.Forms.Button()
        Me.GB_Korr_KR = New System.Windows.Forms.GroupBox()
        Me.B_Korr_KR_OK = New System.Windows.Forms.Button()
        Me.L_Korr_KR_ARR = New System.Windows.Forms.Label()
        Me.L_Korr_KR_ARL = New System.Windows.Forms.Label()
        Me.L_Korr_KR_HKR = New System.Windows.Forms.Label()
        Me.CB_Korr_KR_AR_R = New System.Windows.Forms.ComboBox()
        Me.CB_Korr_KR_HKR = New System.Windows.Forms.ComboBox()
        Me.CB_Korr_KR_AR_L = New System.Windows.Forms.ComboBox()
        Me.GB_Korr_KR.SuspendLayout()
        Me.SuspendLayout()
        '
        'B_Korr_KR_Paarung
        '
        Me.B_Korr_KR_Paarung.Location = New System.Drawing.Point(13, 13)
        Me.B_Korr_KR_Paarung.Name = "B_Korr_KR_Paarung"
        Me.B_Korr_KR_Paarung.Size = New System.Drawing.Size(132, 23)
        Me.B_Korr_KR_Paarung.TabIndex = 0
        Me.B_Korr_KR_Paarung.Text = "KR-Paarung"
        Me.B_Korr_KR_Paarung.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(13, 43)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(132, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(13, 73)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(132, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'B_Korr_best_Kampf
        '
        Me.B_Korr_best_Kampf.Location = New System.Drawing.Point(161, 73)
        Me.B_Korr_best_Kampf.Name = "B_Korr_best_Kampf"
        Me.B_Korr_best_Kampf.Size = New System.Drawing.Size(132, 23)
        Me.B_Korr_best_Kampf.TabIndex = 7
        Me.B_Korr_best_Kampf.Text = "Kampf Nr. ....."
        Me.B_Korr_best_Kampf.UseVisualStyleBackColor = True
        '
        'B_Korr_letzt_Kampf
        '
        Me.B_Korr_letzt_Kampf.Location = New System.Drawing.Point(161, 43)
        Me.B_Korr_letzt_Kampf.Name = "B_Korr_letzt_Kampf"
        Me.B_Korr_letzt_Kampf.Size = New System.Drawing.Size(132, 23)
        Me.B_Korr_letzt_Kampf.TabIndex = 6
        Me.B_Korr_letzt_Kampf.Text = "letzter Kampf"
        Me.B_Korr_letzt_Kampf.UseVisualStyleBackColor = True
        '
        'B_Korr_akt_Kampf
        '
        Me.B_Korr_akt_Kampf.Location = New System.Drawing.Point(161, 13)
        Me.B_Korr_akt_Kampf.Name = "B_Korr_akt_Kampf"
        Me.B_Korr_akt_Kampf.Size = New System.Drawing.Size(132, 23)
        Me.B_Korr_akt_Kampf.TabIndex = 5
        Me.B_Korr_akt_Kampf.Text = "aktueller Kampf"
        Me.B_Korr_akt_Kampf.UseVisualStyleBackColor = True
        '
        'B_Korr_OK
        '
        Me.B_Korr_OK.Location = New System.Drawing.Point(452, 384)
        Me.B_Korr_OK.Name = "B_Korr_OK"
        Me.B_Korr_OK.Size = New System.Drawing.Size(75, 23)
        Me.B_Korr_OK.TabIndex = 8
        Me.B_Korr_OK.Text = "OK"
        Me.B_Korr_OK.UseVisualStyleBackColor = True
        '
        'GB_Korr_KR
        '
        Me.GB_Korr_KR.Controls.Add(Me.B_Korr_KR_OK)
        Me.GB_Korr_KR.Controls.Add(Me.L_Korr_KR_ARR)
        Me.GB_Korr_KR.Controls.Add(Me.L_Korr_KR_ARL)
        Me.GB_Korr_KR.Controls.Add(Me.L_Korr_KR_HKR)
        Me.GB_Korr_KR.Controls.Add(Me.CB_Korr_KR_AR_R)
        Me.GB_Korr_KR.Controls.Add(Me.CB_Korr_KR_HKR)
        Me.GB_Korr_KR.Controls.Add(Me.CB_Korr_KR_AR_L)
        Me.GB_Korr_KR.Location = New System.Drawing.Point(13, 157)
        Me.GB_Korr_KR.Name = "GB_Korr_KR"
        Me.GB_Korr_KR.Size = New System.Drawing.Size(280, 111)
        Me.GB_Korr_KR.TabIndex = 9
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
        'Korrektur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 419)
        Me.Controls.Add(Me.GB_Korr_KR)
        Me.Controls.Add(Me.B_Korr_OK)
        Me.Controls.Add(Me.B_Korr_best_Kampf)
        Me.Controls.Add(Me.B_Korr_letzt_Kampf)
        Me.Controls.Add(Me.B_Korr_akt_Kampf)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.B_Korr_KR_Paarung)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Korrektur"
        Me.Text = "Korrektur"
        Me.GB_Korr_KR.ResumeLayout(False)
        Me.GB_Korr_KR.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents B_Korr_KR_Paarung As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents B_Korr_best_Kampf As System.Windows.Forms.Button
    Friend WithEvents B_Korr_letzt_Kampf As System.Windows.Forms.Button
    Friend WithEvents B_Korr_akt_Kampf As System.Windows.Forms.Button
    Friend WithEvents B_Korr_OK As System.Windows.Forms.Button
    Friend WithEvents GB_Korr_KR As System.Windows.Forms.GroupBox
    Friend WithEvents L_Korr_KR_ARR As System.Windows.Forms.Label
    Friend WithEvents L_Korr_KR_ARL As System.Windows.Forms.Label
    Friend WithEvents L_Korr_KR_HKR As System.Windows.Forms.Label
    Friend WithEvents CB_Korr_KR_AR_R As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Korr_KR_HKR As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Korr_KR_AR_L As System.Windows.Forms.ComboBox
    Friend WithEvents B_Korr_KR_OK As System.Windows.Forms.Button
End Class
