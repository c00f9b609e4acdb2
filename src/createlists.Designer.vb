<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class createlists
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
        Me.L_Niveau = New System.Windows.Forms.Label()
        Me.CLB_KR = New System.Windows.Forms.CheckedListBox()
        Me.B_OK = New System.Windows.Forms.Button()
        Me.B_Abbrechen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'L_Niveau
        '
        Me.L_Niveau.AutoSize = True
        Me.L_Niveau.Location = New System.Drawing.Point(12, 9)
        Me.L_Niveau.Name = "L_Niveau"
        Me.L_Niveau.Size = New System.Drawing.Size(39, 13)
        Me.L_Niveau.TabIndex = 0
        Me.L_Niveau.Text = "Niveau"
        '
        'CLB_KR
        '
        Me.CLB_KR.CheckOnClick = True
        Me.CLB_KR.FormattingEnabled = True
        Me.CLB_KR.Location = New System.Drawing.Point(12, 28)
        Me.CLB_KR.Name = "CLB_KR"
        Me.CLB_KR.Size = New System.Drawing.Size(220, 184)
        Me.CLB_KR.Sorted = True
        Me.CLB_KR.TabIndex = 1
        '
        'B_OK
        '
        Me.B_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.B_OK.Location = New System.Drawing.Point(76, 222)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(75, 23)
        Me.B_OK.TabIndex = 2
        Me.B_OK.Text = "OK"
        Me.B_OK.UseVisualStyleBackColor = True
        '
        'B_Abbrechen
        '
        Me.B_Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.B_Abbrechen.Location = New System.Drawing.Point(157, 222)
        Me.B_Abbrechen.Name = "B_Abbrechen"
        Me.B_Abbrechen.Size = New System.Drawing.Size(75, 23)
        Me.B_Abbrechen.TabIndex = 3
        Me.B_Abbrechen.Text = "Abbrechen"
        Me.B_Abbrechen.UseVisualStyleBackColor = True
        '
        'createlists
        '
        Me.AcceptButton = Me.B_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.B_Abbrechen
        Me.ClientSize = New System.Drawing.Size(244, 257)
        Me.Controls.Add(Me.B_Abbrechen)
        Me.Controls.Add(Me.B_OK)
        Me.Controls.Add(Me.CLB_KR)
        Me.Controls.Add(Me.L_Niveau)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "createlists"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kampfrichter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L_Niveau As System.Windows.Forms.Label
    Friend WithEvents CLB_KR As System.Windows.Forms.CheckedListBox
    Friend WithEvents B_OK As System.Windows.Forms.Button
    Friend WithEvents B_Abbrechen As System.Windows.Forms.Button
End Class
