' Keeps pairs of check boxes, one ending in "g" and one in "r", for each criterion, and fills them
' from values held in Auswertung. Each exclusion handler clears its own box whenever it is ticked
' while its partner is already ticked, so at most one box of a pair stays checked. When the
' CB_Soft_KR selection changes, soft_kr_bestimmung runs first and then every lookup is indexed by
' Soft_KR. Each criterion value decides the pair: "+" ticks the g box, "-" ticks the r box, and ""
' clears both. The loader always clears the opposite box before ticking one, so the exclusion
' handlers never undo what it sets.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing

Partial Public Class Bemerkungen
    Inherits System.Windows.Forms.Form


#Region "Abgleich Gewinner / Verlierer"

#Region "Komplett"


    ''' <summary>
    ''' Runs on every change of ChB_Soft_KL_7g, whether the box was ticked or unticked, and only
    ''' looks at the partner's current state. If the user ticks 7g while 7r is ticked, 7g is
    ''' switched straight back off. The user must untick 7r first to choose 7g.
    ''' </summary>
    Private Sub ChB_Soft_KL_7g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_7g.CheckedChanged

        ' When 7g has just been unticked and 7r is ticked, the assignment below writes False
        ' again. The value does not change, so no further event follows.
        If ChB_Soft_KL_7r.Checked = True Then
            ' Setting Checked here raises this same CheckedChanged event once more. On that second
            ' pass 7g is already False, so the assignment changes nothing and the recursion stops
            ' after one level.
            ChB_Soft_KL_7g.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' This is the mirror of the 7g handler. Ticking 7r while 7g is ticked unticks 7r again, so
    ''' whichever box of the pair was ticked first wins.
    ''' </summary>
    Private Sub ChB_Soft_KL_7r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_7r.CheckedChanged
        If ChB_Soft_KL_7g.Checked = True Then
            ChB_Soft_KL_7r.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The pair-8 handlers follow the same rule as pair 7. The box being changed gives way and the
    ''' partner is never touched, so no handler here can switch the other box off.
    ''' </summary>
    Private Sub ChB_Soft_KL_8g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_8g.CheckedChanged
        If ChB_Soft_KL_8r.Checked = True Then
            ChB_Soft_KL_8g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_KL_8r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_8r.CheckedChanged
        If ChB_Soft_KL_8g.Checked = True Then
            ChB_Soft_KL_8r.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The pair-9 handlers apply the same exclusion. Because each handler only ever clears its own
    ''' box, two boxes of one pair can only both be ticked by code that sets them in the wrong
    ''' order.
    ''' </summary>
    Private Sub ChB_Soft_KL_9g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_9g.CheckedChanged
        If ChB_Soft_KL_9r.Checked = True Then
            ChB_Soft_KL_9g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_KL_9r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_KL_9r.CheckedChanged
        If ChB_Soft_KL_9g.Checked = True Then
            ChB_Soft_KL_9r.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The TF pairs (1 to 3) use the same one-sided exclusion. For example, with TF_1r ticked, a
    ''' click on TF_1g makes it flash True and then return to False.
    ''' </summary>
    Private Sub ChB_Soft_TF_1g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_TF_1g.CheckedChanged
        If ChB_Soft_TF_1r.Checked = True Then
            ChB_Soft_TF_1g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_TF_1r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_TF_1r.CheckedChanged
        If ChB_Soft_TF_1g.Checked = True Then
            ChB_Soft_TF_1r.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Second TF pair. The rule is the same: the box that changes yields to a partner that is
    ''' already ticked.
    ''' </summary>
    Private Sub ChB_Soft_TF_2g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_TF_2g.CheckedChanged
        If ChB_Soft_TF_2r.Checked = True Then
            ChB_Soft_TF_2g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_TF_2r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_TF_2r.CheckedChanged
        If ChB_Soft_TF_2g.Checked = True Then
            ChB_Soft_TF_2r.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Third TF pair. The loader below sets TF_3r False before TF_3g True for a "+" value, so this
    ''' handler finds TF_3r clear and keeps the tick.
    ''' </summary>
    Private Sub ChB_Soft_TF_3g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_TF_3g.CheckedChanged
        If ChB_Soft_TF_3r.Checked = True Then
            ChB_Soft_TF_3g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_TF_3r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_TF_3r.CheckedChanged
        If ChB_Soft_TF_3g.Checked = True Then
            ChB_Soft_TF_3r.Checked = False
        End If
    End Sub


    ''' <summary>
    ''' The A pairs (1 and 2) use the same exclusion. The loader in the next region sets them from
    ''' Auswertung.Soft_A_1 and Soft_A_2.
    ''' </summary>
    Private Sub ChB_Soft_A_1g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_A_1g.CheckedChanged
        If ChB_Soft_A_1r.Checked = True Then
            ChB_Soft_A_1g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_A_1r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_A_1r.CheckedChanged
        If ChB_Soft_A_1g.Checked = True Then
            ChB_Soft_A_1r.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_A_2g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_A_2g.CheckedChanged
        If ChB_Soft_A_2r.Checked = True Then
            ChB_Soft_A_2g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_A_2r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_A_2r.CheckedChanged
        If ChB_Soft_A_2g.Checked = True Then
            ChB_Soft_A_2r.Checked = False
        End If
    End Sub


    ''' <summary>
    ''' The H pairs (1 to 4) follow the same pattern. Each g/r handler only clears its own box,
    ''' never its partner.
    ''' </summary>
    Private Sub ChB_Soft_H_1g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_H_1g.CheckedChanged
        If ChB_Soft_H_1r.Checked = True Then
            ChB_Soft_H_1g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_H_1r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_H_1r.CheckedChanged
        If ChB_Soft_H_1g.Checked = True Then
            ChB_Soft_H_1r.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_H_2g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_H_2g.CheckedChanged
        If ChB_Soft_H_2r.Checked = True Then
            ChB_Soft_H_2g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_H_2r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_H_2r.CheckedChanged
        If ChB_Soft_H_2g.Checked = True Then
            ChB_Soft_H_2r.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_H_3g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_H_3g.CheckedChanged
        If ChB_Soft_H_3r.Checked = True Then
            ChB_Soft_H_3g.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' For H_3r, a tick is undone while H_3g is checked. Unticking H_3r is always allowed.
    ''' </summary>
    Private Sub ChB_Soft_H_3r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_H_3r.CheckedChanged
        If ChB_Soft_H_3g.Checked = True Then
            ChB_Soft_H_3r.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_H_4g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_H_4g.CheckedChanged
        If ChB_Soft_H_4r.Checked = True Then
            ChB_Soft_H_4g.Checked = False
        End If
    End Sub
    Private Sub ChB_Soft_H_4r_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Soft_H_4r.CheckedChanged
        If ChB_Soft_H_4g.Checked = True Then
            ChB_Soft_H_4r.Checked = False
        End If
    End Sub
#End Region

#Region "Soft Bemerkungen"
    ''' <summary>
    ''' Rebuilds the whole panel for the newly selected entry. It fills the text box and then sets
    ''' every criterion pair in turn from its Auswertung value at index Soft_KR. Any value other
    ''' than "+", "-" or "" matches none of the three tests, so that pair keeps whatever state it
    ''' had before.
    ''' </summary>
    Private Sub CB_Soft_KR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Soft_KR.SelectedIndexChanged

        ' Called before any use of Soft_KR. All the lookups below read Soft_KR only after this
        ' call returns, so whatever this call settles is the index used for the text and every
        ' pair.
        soft_kr_bestimmung()

        ' The text shown comes from Auswertung.Soft_Prosa at the same index as the check-box
        ' values. Text and boxes therefore always describe the same entry.
        TB_Soft_Text.Text = Auswertung.Soft_Prosa(Soft_KR)

        'son sırasıyla KL'ler

        'Abhängigkeit zwischen Gewinner Verlierer 

        If Auswertung.Soft_KL_1(Soft_KR) = "+" Then
            ' The partner is cleared before the tick. If KL_1g were set first while KL_1r was
            ' still ticked, an exclusion handler on KL_1g would switch it straight back off.
            ChB_Soft_KL_1r.Checked = False
            ChB_Soft_KL_1g.Checked = True
        End If
        If Auswertung.Soft_KL_1(Soft_KR) = "-" Then
            ChB_Soft_KL_1g.Checked = False
            ChB_Soft_KL_1r.Checked = True
        End If
        ' In Visual Basic, comparing a string that is Nothing with "" using = gives True. So a
        ' missing value also clears both boxes, not only an empty one.
        If Auswertung.Soft_KL_1(Soft_KR) = "" Then
            ChB_Soft_KL_1g.Checked = False
            ChB_Soft_KL_1r.Checked = False
        End If

        ' The value is looked up again for each of the three tests. A lookup that returned "+" and
        ' then something else between tests could set the pair twice.
        If Auswertung.Soft_KL_2(Soft_KR) = "+" Then
            ChB_Soft_KL_2r.Checked = False
            ChB_Soft_KL_2g.Checked = True
        End If
        If Auswertung.Soft_KL_2(Soft_KR) = "-" Then
            ChB_Soft_KL_2g.Checked = False
            ChB_Soft_KL_2r.Checked = True
        End If
        If Auswertung.Soft_KL_2(Soft_KR) = "" Then
            ChB_Soft_KL_2g.Checked = False
            ChB_Soft_KL_2r.Checked = False
        End If

        ' For example, if Soft_KL_3 returns "-", ChB_Soft_KL_3g is cleared and ChB_Soft_KL_3r is
        ' ticked.
        If Auswertung.Soft_KL_3(Soft_KR) = "+" Then
            ChB_Soft_KL_3r.Checked = False
            ChB_Soft_KL_3g.Checked = True
        End If
        If Auswertung.Soft_KL_3(Soft_KR) = "-" Then
            ChB_Soft_KL_3g.Checked = False
            ChB_Soft_KL_3r.Checked = True
        End If
        If Auswertung.Soft_KL_3(Soft_KR) = "" Then
            ChB_Soft_KL_3g.Checked = False
            ChB_Soft_KL_3r.Checked = False
        End If

        ' KL_4 follows the same three-way rule. For example, "+" leaves KL_4g ticked and KL_4r
        ' clear, and "" leaves both clear.
        If Auswertung.Soft_KL_4(Soft_KR) = "+" Then
            ChB_Soft_KL_4r.Checked = False
            ChB_Soft_KL_4g.Checked = True
        End If
        If Auswertung.Soft_KL_4(Soft_KR) = "-" Then
            ChB_Soft_KL_4g.Checked = False
            ChB_Soft_KL_4r.Checked = True
        End If
        If Auswertung.Soft_KL_4(Soft_KR) = "" Then
            ChB_Soft_KL_4g.Checked = False
            ChB_Soft_KL_4r.Checked = False
        End If


        If Auswertung.Soft_KL_5(Soft_KR) = "+" Then
            ChB_Soft_KL_5r.Checked = False
            ChB_Soft_KL_5g.Checked = True
        End If
        If Auswertung.Soft_KL_5(Soft_KR) = "-" Then
            ChB_Soft_KL_5g.Checked = False
            ChB_Soft_KL_5r.Checked = True
        End If
        If Auswertung.Soft_KL_5(Soft_KR) = "" Then
            ChB_Soft_KL_5g.Checked = False
            ChB_Soft_KL_5r.Checked = False
        End If

        If Auswertung.Soft_KL_6(Soft_KR) = "+" Then
            ChB_Soft_KL_6r.Checked = False
            ChB_Soft_KL_6g.Checked = True
        End If
        If Auswertung.Soft_KL_6(Soft_KR) = "-" Then
            ChB_Soft_KL_6g.Checked = False
            ChB_Soft_KL_6r.Checked = True
        End If
        If Auswertung.Soft_KL_6(Soft_KR) = "" Then
            ChB_Soft_KL_6g.Checked = False
            ChB_Soft_KL_6r.Checked = False
        End If

        ' For KL_7, the order "r False, then g True" matters for its shown handlers. When 7g is
        ' ticked, 7r is already False, so ChB_Soft_KL_7g_CheckedChanged leaves the tick in place.
        If Auswertung.Soft_KL_7(Soft_KR) = "+" Then
            ChB_Soft_KL_7r.Checked = False
            ChB_Soft_KL_7g.Checked = True
        End If
        If Auswertung.Soft_KL_7(Soft_KR) = "-" Then
            ' With "-", 7g is cleared first. Setting 7r True then passes its handler's check,
            ' because 7g is no longer ticked.
            ChB_Soft_KL_7g.Checked = False
            ChB_Soft_KL_7r.Checked = True
        End If
        If Auswertung.Soft_KL_7(Soft_KR) = "" Then
            ChB_Soft_KL_7g.Checked = False
            ChB_Soft_KL_7r.Checked = False
        End If

        If Auswertung.Soft_KL_8(Soft_KR) = "+" Then
            ChB_Soft_KL_8r.Checked = False
            ChB_Soft_KL_8g.Checked = True
        End If
        If Auswertung.Soft_KL_8(Soft_KR) = "-" Then
            ChB_Soft_KL_8g.Checked = False
            ChB_Soft_KL_8r.Checked = True
        End If
        If Auswertung.Soft_KL_8(Soft_KR) = "" Then
            ChB_Soft_KL_8g.Checked = False
            ChB_Soft_KL_8r.Checked = False
        End If

        If Auswertung.Soft_KL_9(Soft_KR) = "+" Then
            ChB_Soft_KL_9r.Checked = False
            ChB_Soft_KL_9g.Checked = True
        End If
        If Auswertung.Soft_KL_9(Soft_KR) = "-" Then
            ChB_Soft_KL_9g.Checked = False
            ChB_Soft_KL_9r.Checked = True
        End If
        If Auswertung.Soft_KL_9(Soft_KR) = "" Then
            ChB_Soft_KL_9g.Checked = False
            ChB_Soft_KL_9r.Checked = False
        End If

        'tarifiye ise
        If Auswertung.Soft_TF_1(Soft_KR) = "+" Then
            ' TF_1r is cleared first, so ChB_Soft_TF_1g_CheckedChanged sees no ticked partner and
            ' TF_1g stays ticked.
            ChB_Soft_TF_1r.Checked = False
            ChB_Soft_TF_1g.Checked = True
        End If
        If Auswertung.Soft_TF_1(Soft_KR) = "-" Then
            ChB_Soft_TF_1g.Checked = False
            ChB_Soft_TF_1r.Checked = True
        End If
        If Auswertung.Soft_TF_1(Soft_KR) = "" Then
            ChB_Soft_TF_1g.Checked = False
            ChB_Soft_TF_1r.Checked = False
        End If

        If Auswertung.Soft_TF_2(Soft_KR) = "+" Then
            ChB_Soft_TF_2r.Checked = False
            ChB_Soft_TF_2g.Checked = True
        End If
        If Auswertung.Soft_TF_2(Soft_KR) = "-" Then
            ChB_Soft_TF_2g.Checked = False
            ChB_Soft_TF_2r.Checked = True
        End If
        If Auswertung.Soft_TF_2(Soft_KR) = "" Then
            ChB_Soft_TF_2g.Checked = False
            ChB_Soft_TF_2r.Checked = False
        End If

        If Auswertung.Soft_TF_3(Soft_KR) = "+" Then
            ChB_Soft_TF_3r.Checked = False
            ChB_Soft_TF_3g.Checked = True
        End If
        If Auswertung.Soft_TF_3(Soft_KR) = "-" Then
            ChB_Soft_TF_3g.Checked = False
            ChB_Soft_TF_3r.Checked = True
        End If
        If Auswertung.Soft_TF_3(Soft_KR) = "" Then
            ChB_Soft_TF_3g.Checked = False
            ChB_Soft_TF_3r.Checked = False
        End If

        'Allgemeine Bewertungen

        If Auswertung.Soft_A_1(Soft_KR) = "+" Then
            ' The A pairs are filled with the same clear-then-tick order. This keeps
            ' ChB_Soft_A_1g_CheckedChanged and ChB_Soft_A_1r_CheckedChanged from reversing the
            ' loaded state.
            ChB_Soft_A_1r.Checked = False
            ChB_Soft_A_1g.Checked = True
        End If
        If Auswertung.Soft_A_1(Soft_KR) = "-" Then
            ChB_Soft_A_1g.Checked = False
            ChB_Soft_A_1r.Checked = True
        End If
        If Auswertung.Soft_A_1(Soft_KR) = "" Then
            ChB_Soft_A_1g.Checked = False
            ChB_Soft_A_1r.Checked = False
        End If

        If Auswertung.Soft_A_2(Soft_KR) = "+" Then
            ChB_Soft_A_2r.Checked = False
            ChB_Soft_A_2g.Checked = True
        End If
        If Auswertung.Soft_A_2(Soft_KR) = "-" Then
            ChB_Soft_A_2g.Checked = False
            ChB_Soft_A_2r.Checked = True
        End If
        If Auswertung.Soft_A_2(Soft_KR) = "" Then
            ChB_Soft_A_2g.Checked = False
            ChB_Soft_A_2r.Checked = False
        End If

        ' The H pairs are the last group loaded. After this block every pair shown in the
        ' exclusion region has been set from the current Soft_KR entry.
        If Auswertung.Soft_H_1(Soft_KR) = "+" Then
            ChB_Soft_H_1r.Checked = False
            ChB_Soft_H_1g.Checked = True
        End If
        If Auswertung.Soft_H_1(Soft_KR) = "-" Then
            ChB_Soft_H_1g.Checked = False
            ChB_Soft_H_1r.Checked = True
        End If
        If Auswertung.Soft_H_1(Soft_KR) = "" Then
            ChB_Soft_H_1g.Checked = False
            ChB_Soft_H_1r.Checked = False
        End If

        If Auswertung.Soft_H_2(Soft_KR) = "+" Then
            ChB_Soft_H_2r.Checked = False
            ChB_Soft_H_2g.Checked = True
        End If
        If Auswertung.Soft_H_2(Soft_KR) = "-" Then
            ChB_Soft_H_2g.Checked = False
            ChB_Soft_H_2r.Checked = True
        End If
        If Auswertung.Soft_H_2(Soft_KR) = "" Then
            ChB_Soft_H_2g.Checked = False
            ChB_Soft_H_2r.Checked = False
        End If

        If Auswertung.Soft_H_3(Soft_KR) = "+" Then
            ChB_Soft_H_3r.Checked = False
            ChB_Soft_H_3g.Checked = True
        End If
        If Auswertung.Soft_H_3(Soft_KR) = "-" Then
            ChB_Soft_H_3g.Checked = False
            ChB_Soft_H_3r.Checked = True
        End If
        If Auswertung.Soft_H_3(Soft_KR) = "" Then
            ChB_Soft_H_3g.Checked = False
            ChB_Soft_H_3r.Checked = False
        End If

        If Auswertung.Soft_H_4(Soft_KR) = "+" Then
            ChB_Soft_H_4r.Checked = False
            ChB_Soft_H_4g.Checked = True
        End If
        If Auswertung.Soft_H_4(Soft_KR) = "-" Then
            ChB_Soft_H_4g.Checked = False
            ChB_Soft_H_4r.Checked = True
        End If
        ' For an empty H_4 value, both assignments write False. Neither exclusion handler has a
        ' ticked partner to react to, so the pair ends fully cleared.
        If Auswertung.Soft_H_4(Soft_KR) = "" Then
            ChB_Soft_H_4g.Checked = False
            ChB_Soft_H_4r.Checked = False
        End If

    End Sub


    ''' <summary>
    ''' Handles the Enter event of GB_Kämpfe with an empty body, so focus entering that group box
    ''' triggers nothing in this form.
    ''' </summary>
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GB_Kämpfe.Enter

    End Sub
#End Region
#End Region
End Class
