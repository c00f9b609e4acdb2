' Mirrors a 10-by-3 grid of stored colour names onto thirty text boxes on this form, then writes
' one chosen value into one row of that grid. The single routine reads two string arrays:
' Zellenfarbe_AK for backgrounds and Farbe_AK for text colours. The first index (1 to 10) picks
' the row, which is the box suffix A1 to A10, and the second index (1 to 3) picks the HKR, ARL or
' ARR box. After all colours are set, the fields Aktion, KR_Wahl and wahl decide which boxes of
' one row get new text, and restore is called last. The arrays and these fields belong to the
' wider partial class, which must fill them before this routine runs.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every box's colours first and changes text only afterwards, so any box whose text is
    ''' replaced already has its cell's colours when restore runs. The whole grid is recoloured on
    ''' each call, not just the row named by Aktion, so a change to either colour array anywhere
    ''' shows after the next call. Both arrays must accept indices up to (10, 3). A smaller bound
    ''' raises IndexOutOfRangeException at the first access beyond it, after some boxes are
    ''' recoloured but before any text is written.
    ''' </summary>
    Private Sub zuweisung1()
        '===================================================================== Zuweisung => AnzK 
        If Zellenfarbe_AK(1, 1) = "LightCoral" Then
            TB_aktK_HKR_A1.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(1, 1) = "Khaki" Then
            TB_aktK_HKR_A1.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A1.BackColor = Color.White
        End If
        ' The second array index selects the column, and 2 goes to the ARL box of the same row. So
        ' Zellenfarbe_AK(1, 2) = "Khaki" tints TB_aktK_ARL_A1 and leaves the HKR box of row 1 as
        ' its own entry decides.
        If Zellenfarbe_AK(1, 2) = "LightCoral" Then
            TB_aktK_ARL_A1.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(1, 2) = "Khaki" Then
            TB_aktK_ARL_A1.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A1.BackColor = Color.White
        End If
        ' Index 3 belongs to the ARR box. The three If blocks of a row are independent, so one row
        ' can show three different backgrounds.
        If Zellenfarbe_AK(1, 3) = "LightCoral" Then
            TB_aktK_ARR_A1.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(1, 3) = "Khaki" Then
            TB_aktK_ARR_A1.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A1.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(2, 1) = "LightCoral" Then
            TB_aktK_HKR_A2.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(2, 1) = "Khaki" Then
            TB_aktK_HKR_A2.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A2.BackColor = Color.White
        End If
        If Zellenfarbe_AK(2, 2) = "LightCoral" Then
            TB_aktK_ARL_A2.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(2, 2) = "Khaki" Then
            TB_aktK_ARL_A2.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A2.BackColor = Color.White
        End If
        If Zellenfarbe_AK(2, 3) = "LightCoral" Then
            TB_aktK_ARR_A2.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(2, 3) = "Khaki" Then
            TB_aktK_ARR_A2.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A2.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(3, 1) = "LightCoral" Then
            TB_aktK_HKR_A3.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(3, 1) = "Khaki" Then
            TB_aktK_HKR_A3.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A3.BackColor = Color.White
        End If
        If Zellenfarbe_AK(3, 2) = "LightCoral" Then
            TB_aktK_ARL_A3.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(3, 2) = "Khaki" Then
            TB_aktK_ARL_A3.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A3.BackColor = Color.White
        End If
        If Zellenfarbe_AK(3, 3) = "LightCoral" Then
            TB_aktK_ARR_A3.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(3, 3) = "Khaki" Then
            TB_aktK_ARR_A3.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A3.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(4, 1) = "LightCoral" Then
            TB_aktK_HKR_A4.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(4, 1) = "Khaki" Then
            TB_aktK_HKR_A4.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A4.BackColor = Color.White
        End If
        If Zellenfarbe_AK(4, 2) = "LightCoral" Then
            TB_aktK_ARL_A4.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(4, 2) = "Khaki" Then
            TB_aktK_ARL_A4.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A4.BackColor = Color.White
        End If
        If Zellenfarbe_AK(4, 3) = "LightCoral" Then
            TB_aktK_ARR_A4.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(4, 3) = "Khaki" Then
            TB_aktK_ARR_A4.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A4.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(5, 1) = "LightCoral" Then
            TB_aktK_HKR_A5.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(5, 1) = "Khaki" Then
            TB_aktK_HKR_A5.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A5.BackColor = Color.White
        End If
        If Zellenfarbe_AK(5, 2) = "LightCoral" Then
            TB_aktK_ARL_A5.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(5, 2) = "Khaki" Then
            TB_aktK_ARL_A5.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A5.BackColor = Color.White
        End If
        If Zellenfarbe_AK(5, 3) = "LightCoral" Then
            TB_aktK_ARR_A5.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(5, 3) = "Khaki" Then
            TB_aktK_ARR_A5.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A5.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(6, 1) = "LightCoral" Then
            TB_aktK_HKR_A6.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(6, 1) = "Khaki" Then
            TB_aktK_HKR_A6.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A6.BackColor = Color.White
        End If
        If Zellenfarbe_AK(6, 2) = "LightCoral" Then
            TB_aktK_ARL_A6.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(6, 2) = "Khaki" Then
            TB_aktK_ARL_A6.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A6.BackColor = Color.White
        End If
        If Zellenfarbe_AK(6, 3) = "LightCoral" Then
            TB_aktK_ARR_A6.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(6, 3) = "Khaki" Then
            TB_aktK_ARR_A6.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A6.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(7, 1) = "LightCoral" Then
            TB_aktK_HKR_A7.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(7, 1) = "Khaki" Then
            TB_aktK_HKR_A7.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A7.BackColor = Color.White
        End If
        If Zellenfarbe_AK(7, 2) = "LightCoral" Then
            TB_aktK_ARL_A7.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(7, 2) = "Khaki" Then
            TB_aktK_ARL_A7.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A7.BackColor = Color.White
        End If
        If Zellenfarbe_AK(7, 3) = "LightCoral" Then
            TB_aktK_ARR_A7.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(7, 3) = "Khaki" Then
            TB_aktK_ARR_A7.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A7.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(8, 1) = "LightCoral" Then
            TB_aktK_HKR_A8.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(8, 1) = "Khaki" Then
            TB_aktK_HKR_A8.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A8.BackColor = Color.White
        End If
        If Zellenfarbe_AK(8, 2) = "LightCoral" Then
            TB_aktK_ARL_A8.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(8, 2) = "Khaki" Then
            TB_aktK_ARL_A8.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A8.BackColor = Color.White
        End If
        If Zellenfarbe_AK(8, 3) = "LightCoral" Then
            TB_aktK_ARR_A8.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(8, 3) = "Khaki" Then
            TB_aktK_ARR_A8.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A8.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(9, 1) = "LightCoral" Then
            TB_aktK_HKR_A9.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(9, 1) = "Khaki" Then
            TB_aktK_HKR_A9.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A9.BackColor = Color.White
        End If
        If Zellenfarbe_AK(9, 2) = "LightCoral" Then
            TB_aktK_ARL_A9.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(9, 2) = "Khaki" Then
            TB_aktK_ARL_A9.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A9.BackColor = Color.White
        End If
        If Zellenfarbe_AK(9, 3) = "LightCoral" Then
            TB_aktK_ARR_A9.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(9, 3) = "Khaki" Then
            TB_aktK_ARR_A9.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A9.BackColor = Color.White
        End If
        '----------------------------------------- 
        If Zellenfarbe_AK(10, 1) = "LightCoral" Then
            TB_aktK_HKR_A10.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(10, 1) = "Khaki" Then
            TB_aktK_HKR_A10.BackColor = Color.Khaki
        Else
            TB_aktK_HKR_A10.BackColor = Color.White
        End If
        If Zellenfarbe_AK(10, 2) = "LightCoral" Then
            TB_aktK_ARL_A10.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(10, 2) = "Khaki" Then
            TB_aktK_ARL_A10.BackColor = Color.Khaki
        Else
            TB_aktK_ARL_A10.BackColor = Color.White
        End If
        If Zellenfarbe_AK(10, 3) = "LightCoral" Then
            TB_aktK_ARR_A10.BackColor = Color.LightCoral
        ElseIf Zellenfarbe_AK(10, 3) = "Khaki" Then
            TB_aktK_ARR_A10.BackColor = Color.Khaki
        Else
            TB_aktK_ARR_A10.BackColor = Color.White
        End If
        '==================================================================== Zuwesung => AnzK 
        '======================================================================================
        If Farbe_AK(1, 1) <> "" Then
            TB_aktK_HKR_A1.ForeColor = color.FromName(Farbe_AK(1, 1))
        Else
            TB_aktK_HKR_A1.ForeColor = Color.Black
        End If
        ' Example: Farbe_AK(1, 2) = "Blue" gives TB_aktK_ARL_A1 blue text, while Farbe_AK(1, 3) =
        ' "" leaves TB_aktK_ARR_A1 black.
        If Farbe_AK(1, 2) <> "" Then
            TB_aktK_ARL_A1.ForeColor = color.FromName(Farbe_AK(1, 2))
        Else
            TB_aktK_ARL_A1.ForeColor = Color.Black
        End If
        If Farbe_AK(1, 3) <> "" Then
            TB_aktK_ARR_A1.ForeColor = color.FromName(Farbe_AK(1, 3))
        Else
            TB_aktK_ARR_A1.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(2, 1) <> "" Then
            TB_aktK_HKR_A2.ForeColor = color.FromName(Farbe_AK(2, 1))
        Else
            TB_aktK_HKR_A2.ForeColor = Color.Black
        End If
        If Farbe_AK(2, 2) <> "" Then
            TB_aktK_ARL_A2.ForeColor = color.FromName(Farbe_AK(2, 2))
        Else
            TB_aktK_ARL_A2.ForeColor = Color.Black
        End If
        If Farbe_AK(2, 3) <> "" Then
            TB_aktK_ARR_A2.ForeColor = color.FromName(Farbe_AK(2, 3))
        Else
            TB_aktK_ARR_A2.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(3, 1) <> "" Then
            TB_aktK_HKR_A3.ForeColor = color.FromName(Farbe_AK(3, 1))
        Else
            TB_aktK_HKR_A3.ForeColor = Color.Black
        End If
        If Farbe_AK(3, 2) <> "" Then
            TB_aktK_ARL_A3.ForeColor = color.FromName(Farbe_AK(3, 2))
        Else
            TB_aktK_ARL_A3.ForeColor = Color.Black
        End If
        If Farbe_AK(3, 3) <> "" Then
            TB_aktK_ARR_A3.ForeColor = color.FromName(Farbe_AK(3, 3))
        Else
            TB_aktK_ARR_A3.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(4, 1) <> "" Then
            TB_aktK_HKR_A4.ForeColor = color.FromName(Farbe_AK(4, 1))
        Else
            TB_aktK_HKR_A4.ForeColor = Color.Black
        End If
        If Farbe_AK(4, 2) <> "" Then
            TB_aktK_ARL_A4.ForeColor = color.FromName(Farbe_AK(4, 2))
        Else
            TB_aktK_ARL_A4.ForeColor = Color.Black
        End If
        If Farbe_AK(4, 3) <> "" Then
            TB_aktK_ARR_A4.ForeColor = color.FromName(Farbe_AK(4, 3))
        Else
            TB_aktK_ARR_A4.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(5, 1) <> "" Then
            TB_aktK_HKR_A5.ForeColor = color.FromName(Farbe_AK(5, 1))
        Else
            TB_aktK_HKR_A5.ForeColor = Color.Black
        End If
        If Farbe_AK(5, 2) <> "" Then
            TB_aktK_ARL_A5.ForeColor = color.FromName(Farbe_AK(5, 2))
        Else
            TB_aktK_ARL_A5.ForeColor = Color.Black
        End If
        If Farbe_AK(5, 3) <> "" Then
            TB_aktK_ARR_A5.ForeColor = color.FromName(Farbe_AK(5, 3))
        Else
            TB_aktK_ARR_A5.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(6, 1) <> "" Then
            TB_aktK_HKR_A6.ForeColor = color.FromName(Farbe_AK(6, 1))
        Else
            TB_aktK_HKR_A6.ForeColor = Color.Black
        End If
        If Farbe_AK(6, 2) <> "" Then
            TB_aktK_ARL_A6.ForeColor = color.FromName(Farbe_AK(6, 2))
        Else
            TB_aktK_ARL_A6.ForeColor = Color.Black
        End If
        If Farbe_AK(6, 3) <> "" Then
            TB_aktK_ARR_A6.ForeColor = color.FromName(Farbe_AK(6, 3))
        Else
            TB_aktK_ARR_A6.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(7, 1) <> "" Then
            TB_aktK_HKR_A7.ForeColor = color.FromName(Farbe_AK(7, 1))
        Else
            TB_aktK_HKR_A7.ForeColor = Color.Black
        End If
        If Farbe_AK(7, 2) <> "" Then
            TB_aktK_ARL_A7.ForeColor = color.FromName(Farbe_AK(7, 2))
        Else
            TB_aktK_ARL_A7.ForeColor = Color.Black
        End If
        If Farbe_AK(7, 3) <> "" Then
            TB_aktK_ARR_A7.ForeColor = color.FromName(Farbe_AK(7, 3))
        Else
            TB_aktK_ARR_A7.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(8, 1) <> "" Then
            TB_aktK_HKR_A8.ForeColor = color.FromName(Farbe_AK(8, 1))
        Else
            TB_aktK_HKR_A8.ForeColor = Color.Black
        End If
        If Farbe_AK(8, 2) <> "" Then
            TB_aktK_ARL_A8.ForeColor = color.FromName(Farbe_AK(8, 2))
        Else
            TB_aktK_ARL_A8.ForeColor = Color.Black
        End If
        If Farbe_AK(8, 3) <> "" Then
            TB_aktK_ARR_A8.ForeColor = color.FromName(Farbe_AK(8, 3))
        Else
            TB_aktK_ARR_A8.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(9, 1) <> "" Then
            TB_aktK_HKR_A9.ForeColor = color.FromName(Farbe_AK(9, 1))
        Else
            TB_aktK_HKR_A9.ForeColor = Color.Black
        End If
        If Farbe_AK(9, 2) <> "" Then
            TB_aktK_ARL_A9.ForeColor = color.FromName(Farbe_AK(9, 2))
        Else
            TB_aktK_ARL_A9.ForeColor = Color.Black
        End If
        If Farbe_AK(9, 3) <> "" Then
            TB_aktK_ARR_A9.ForeColor = color.FromName(Farbe_AK(9, 3))
        Else
            TB_aktK_ARR_A9.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Farbe_AK(10, 1) <> "" Then
            TB_aktK_HKR_A10.ForeColor = color.FromName(Farbe_AK(10, 1))
        Else
            TB_aktK_HKR_A10.ForeColor = Color.Black
        End If
        If Farbe_AK(10, 2) <> "" Then
            TB_aktK_ARL_A10.ForeColor = color.FromName(Farbe_AK(10, 2))
        Else
            TB_aktK_ARL_A10.ForeColor = Color.Black
        End If
        If Farbe_AK(10, 3) <> "" Then
            TB_aktK_ARR_A10.ForeColor = color.FromName(Farbe_AK(10, 3))
        Else
            TB_aktK_ARR_A10.ForeColor = Color.Black
        End If
        '----------------------------------------------
        If Aktion = 1 Then
            ' KR_Wahl picks the columns that receive wahl: 1 is HKR, 2 is ARL, 3 is ARR, 4 is both
            ' ARL and ARR, and 5 is all three. A value outside 1 to 5 matches no Case and the row
            ' keeps its text. Boxes not named by the chosen case keep their current text rather
            ' than being cleared.
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A1.Text = wahl
                Case 2
                    TB_aktK_ARL_A1.Text = wahl
                Case 3
                    TB_aktK_ARR_A1.Text = wahl
                ' Case 4 skips the HKR box. With Aktion = 1 and KR_Wahl = 4, only TB_aktK_ARL_A1
                ' and TB_aktK_ARR_A1 receive wahl.
                Case 4
                    TB_aktK_ARL_A1.Text = wahl
                    TB_aktK_ARR_A1.Text = wahl
                ' Case 5 is the only case that writes all three boxes of the row. Its result
                ' equals running cases 1, 2 and 3 together.
                Case 5
                    TB_aktK_HKR_A1.Text = wahl
                    TB_aktK_ARL_A1.Text = wahl
                    TB_aktK_ARR_A1.Text = wahl
            End Select
        End If
        ' Example: Aktion = 2 and KR_Wahl = 3 write wahl only into TB_aktK_ARR_A2, and the HKR and
        ' ARL boxes of row 2 keep their text.
        If Aktion = 2 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A2.Text = wahl
                Case 2
                    TB_aktK_ARL_A2.Text = wahl
                Case 3
                    TB_aktK_ARR_A2.Text = wahl
                Case 4
                    TB_aktK_ARL_A2.Text = wahl
                    TB_aktK_ARR_A2.Text = wahl
                Case 5
                    TB_aktK_HKR_A2.Text = wahl
                    TB_aktK_ARL_A2.Text = wahl
                    TB_aktK_ARR_A2.Text = wahl
            End Select
        End If
        If Aktion = 3 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A3.Text = wahl
                Case 2
                    TB_aktK_ARL_A3.Text = wahl
                Case 3
                    TB_aktK_ARR_A3.Text = wahl
                Case 4
                    TB_aktK_ARL_A3.Text = wahl
                    TB_aktK_ARR_A3.Text = wahl
                Case 5
                    TB_aktK_HKR_A3.Text = wahl
                    TB_aktK_ARL_A3.Text = wahl
                    TB_aktK_ARR_A3.Text = wahl
            End Select
        End If
        If Aktion = 4 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A4.Text = wahl
                Case 2
                    TB_aktK_ARL_A4.Text = wahl
                Case 3
                    TB_aktK_ARR_A4.Text = wahl
                Case 4
                    TB_aktK_ARL_A4.Text = wahl
                    TB_aktK_ARR_A4.Text = wahl
                Case 5
                    TB_aktK_HKR_A4.Text = wahl
                    TB_aktK_ARL_A4.Text = wahl
                    TB_aktK_ARR_A4.Text = wahl
            End Select
        End If
        If Aktion = 5 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A5.Text = wahl
                Case 2
                    TB_aktK_ARL_A5.Text = wahl
                Case 3
                    TB_aktK_ARR_A5.Text = wahl
                Case 4
                    TB_aktK_ARL_A5.Text = wahl
                    TB_aktK_ARR_A5.Text = wahl
                Case 5
                    TB_aktK_HKR_A5.Text = wahl
                    TB_aktK_ARL_A5.Text = wahl
                    TB_aktK_ARR_A5.Text = wahl
            End Select
        End If
        If Aktion = 6 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A6.Text = wahl
                Case 2
                    TB_aktK_ARL_A6.Text = wahl
                Case 3
                    TB_aktK_ARR_A6.Text = wahl
                Case 4
                    TB_aktK_ARL_A6.Text = wahl
                    TB_aktK_ARR_A6.Text = wahl
                Case 5
                    TB_aktK_HKR_A6.Text = wahl
                    TB_aktK_ARL_A6.Text = wahl
                    TB_aktK_ARR_A6.Text = wahl
            End Select
        End If
        ' Every row block uses the same KR_Wahl mapping, and nothing ties the ten Select blocks
        ' together. A change to the mapping must be made in each of them to keep rows consistent.
        If Aktion = 7 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A7.Text = wahl
                Case 2
                    TB_aktK_ARL_A7.Text = wahl
                Case 3
                    TB_aktK_ARR_A7.Text = wahl
                Case 4
                    TB_aktK_ARL_A7.Text = wahl
                    TB_aktK_ARR_A7.Text = wahl
                Case 5
                    TB_aktK_HKR_A7.Text = wahl
                    TB_aktK_ARL_A7.Text = wahl
                    TB_aktK_ARR_A7.Text = wahl
            End Select
        End If
        If Aktion = 8 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A8.Text = wahl
                Case 2
                    TB_aktK_ARL_A8.Text = wahl
                Case 3
                    TB_aktK_ARR_A8.Text = wahl
                Case 4
                    TB_aktK_ARL_A8.Text = wahl
                    TB_aktK_ARR_A8.Text = wahl
                Case 5
                    TB_aktK_HKR_A8.Text = wahl
                    TB_aktK_ARL_A8.Text = wahl
                    TB_aktK_ARR_A8.Text = wahl
            End Select
        End If
        If Aktion = 9 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A9.Text = wahl
                Case 2
                    TB_aktK_ARL_A9.Text = wahl
                Case 3
                    TB_aktK_ARR_A9.Text = wahl
                Case 4
                    TB_aktK_ARL_A9.Text = wahl
                    TB_aktK_ARR_A9.Text = wahl
                Case 5
                    TB_aktK_HKR_A9.Text = wahl
                    TB_aktK_ARL_A9.Text = wahl
                    TB_aktK_ARR_A9.Text = wahl
            End Select
        End If
        ' Aktion = 10 is the largest row handled here. An Aktion of 11 or more sets no text, even
        ' though the colour arrays were read for all rows.
        If Aktion = 10 Then
            Select Case KR_Wahl
                Case 1
                    TB_aktK_HKR_A10.Text = wahl
                Case 2
                    TB_aktK_ARL_A10.Text = wahl
                Case 3
                    TB_aktK_ARR_A10.Text = wahl
                Case 4
                    TB_aktK_ARL_A10.Text = wahl
                    TB_aktK_ARR_A10.Text = wahl
                Case 5
                    TB_aktK_HKR_A10.Text = wahl
                    TB_aktK_ARL_A10.Text = wahl
                    TB_aktK_ARR_A10.Text = wahl
            End Select
        End If

        ' restore is called after every colour and text assignment, whatever Aktion and KR_Wahl
        ' were. It therefore runs even when no text was written, and always after the full grid
        ' has been recoloured.
        restore()
    End Sub
End Class
