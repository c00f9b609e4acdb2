' Attaches a handler for text changes in TB_Kämpfe_HKR_3_10 that takes no action.
Partial Class Bemerkungen
    Inherits System.Windows.Forms.Form

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Kämpfe_HKR_3_10.TextChanged

    End Sub

End Class
