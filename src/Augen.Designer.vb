<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Augen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Augen))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PB_Ein4 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein3 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein2 = New System.Windows.Forms.PictureBox()
        Me.PB_Ein1 = New System.Windows.Forms.PictureBox()
        CType(Me.PB_Ein4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Ein1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(401, 269)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(246, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Copyright by Max Beispiel und Erik Muster 2010"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(373, 239)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Version 2.0"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(358, 215)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 24)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "KR-Beobachtungsprogramm KRGD"
        '
        'PB_Ein4
        '
        Me.PB_Ein4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB_Ein4.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ein4.Image = My.Resources.hjv
        Me.PB_Ein4.Location = New System.Drawing.Point(988, 202)
        Me.PB_Ein4.Name = "PB_Ein4"
        Me.PB_Ein4.Size = New System.Drawing.Size(80, 80)
        Me.PB_Ein4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein4.TabIndex = 17
        Me.PB_Ein4.TabStop = False
        '
        'PB_Ein3
        '
        Me.PB_Ein3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB_Ein3.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ein3.Image = My.Resources.rh
        Me.PB_Ein3.Location = New System.Drawing.Point(902, 202)
        Me.PB_Ein3.Name = "PB_Ein3"
        Me.PB_Ein3.Size = New System.Drawing.Size(80, 80)
        Me.PB_Ein3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein3.TabIndex = 16
        Me.PB_Ein3.TabStop = False
        '
        'PB_Ein2
        '
        Me.PB_Ein2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PB_Ein2.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ein2.Image = My.Resources.pf
        Me.PB_Ein2.Location = New System.Drawing.Point(106, 202)
        Me.PB_Ein2.Name = "PB_Ein2"
        Me.PB_Ein2.Size = New System.Drawing.Size(90, 80)
        Me.PB_Ein2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein2.TabIndex = 15
        Me.PB_Ein2.TabStop = False
        '
        'PB_Ein1
        '
        Me.PB_Ein1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PB_Ein1.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ein1.Image = My.Resources.saar1
        Me.PB_Ein1.InitialImage = CType(resources.GetObject("PB_Ein1.InitialImage"), System.Drawing.Image)
        Me.PB_Ein1.Location = New System.Drawing.Point(8, 202)
        Me.PB_Ein1.Name = "PB_Ein1"
        Me.PB_Ein1.Size = New System.Drawing.Size(92, 80)
        Me.PB_Ein1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Ein1.TabIndex = 14
        Me.PB_Ein1.TabStop = False
        '
        'Augen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.BackgroundImage = My.Resources.logo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(1075, 294)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PB_Ein4)
        Me.Controls.Add(Me.PB_Ein3)
        Me.Controls.Add(Me.PB_Ein2)
        Me.Controls.Add(Me.PB_Ein1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Augen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Augen"
        CType(Me.PB_Ein4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Ein1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PB_Ein4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Ein1 As System.Windows.Forms.PictureBox
End Class
