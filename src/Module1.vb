''' <summary>
''' Runs a nine-cell sliding puzzle on Form1's Button1 to Button9, where each button's Text is the
''' whole game state: a tile number "1" to "8", or empty for the single gap. misturar unlocks the
''' board, deals a random order of 1 to 8 into buttons 1 to 8 and leaves button 9 empty. confere
''' slides a tile by moving its label into the empty cell, modelo repaints each button with the
''' picture that goes with its label, and verificar checks for the solved order and locks the board.
''' Because every routine reads and writes the same Text values, a label left duplicated or missing
''' would throw off the pictures and the win check alike.
''' </summary>
Module Module1
    ''' <summary>
    ''' Moves a tile by handing b1's label to b2 only when b2 is the empty cell, then blanking b1;
    ''' if b2 holds a number nothing changes. Nothing here checks that the two buttons are
    ''' neighbours, so the caller must pair only adjacent cells. Example: b1 "5" and b2 "" become b1
    ''' "" and b2 "5".
    ''' </summary>
    Sub confere(ByRef b1 As Button, ByRef b2 As Button)
        ' An empty Text marks the gap; this test keeps one numbered tile from overwriting another.
        If b2.Text = "" Then
            b2.Text = b1.Text
            ' Clearing b1 after the copy keeps exactly one empty cell on the board.
            b1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Gives each button the picture for its current label, one If/ElseIf chain per label: "1" gets
    ''' homem_se1, "2" gets homem_s, and so on, down to "" which gets homem_id. Each chain stops at
    ''' the first button, in order 1 to 9, whose Text matches, so it relies on every label sitting
    ''' on exactly one button; a repeated label would leave its later copies with their old picture.
    ''' </summary>
    Sub modelo()
        '---------------------------------------------------------------------------------------------------------
        'Mesmo imagem
        '---------------------------------------------------------------------------------------------------------
        If Form1.Button1.Text = "1" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_se1
        ElseIf Form1.Button2.Text = "1" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_se1
        ElseIf Form1.Button3.Text = "1" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_se1
        ElseIf Form1.Button4.Text = "1" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_se1
        ElseIf Form1.Button5.Text = "1" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_se1
        ElseIf Form1.Button6.Text = "1" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_se1
        ElseIf Form1.Button7.Text = "1" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_se1
        ElseIf Form1.Button8.Text = "1" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_se1
        ElseIf Form1.Button9.Text = "1" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_se1
        End If
        If Form1.Button1.Text = "2" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_s
        ElseIf Form1.Button2.Text = "2" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_s
        ElseIf Form1.Button3.Text = "2" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_s
        ElseIf Form1.Button4.Text = "2" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_s
        ElseIf Form1.Button5.Text = "2" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_s
        ElseIf Form1.Button6.Text = "2" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_s
        ElseIf Form1.Button7.Text = "2" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_s
        ElseIf Form1.Button8.Text = "2" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_s
        ElseIf Form1.Button9.Text = "2" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_s
        End If
        If Form1.Button1.Text = "3" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_sd
        ElseIf Form1.Button2.Text = "3" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_sd
        ElseIf Form1.Button3.Text = "3" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_sd
        ElseIf Form1.Button4.Text = "3" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_sd
        ElseIf Form1.Button5.Text = "3" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_sd
        ElseIf Form1.Button6.Text = "3" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_sd
        ElseIf Form1.Button7.Text = "3" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_sd
        ElseIf Form1.Button8.Text = "3" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_sd
        ElseIf Form1.Button9.Text = "3" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_sd
        End If
        If Form1.Button1.Text = "4" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_em
        ElseIf Form1.Button2.Text = "4" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_em
        ElseIf Form1.Button3.Text = "4" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_em
        ElseIf Form1.Button4.Text = "4" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_em
        ElseIf Form1.Button5.Text = "4" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_em
        ElseIf Form1.Button6.Text = "4" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_em
        ElseIf Form1.Button7.Text = "4" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_em
        ElseIf Form1.Button8.Text = "4" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_em
        ElseIf Form1.Button9.Text = "4" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_em
        End If
        If Form1.Button1.Text = "5" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_m
        ElseIf Form1.Button2.Text = "5" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_m
        ElseIf Form1.Button3.Text = "5" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_m
        ElseIf Form1.Button4.Text = "5" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_m
        ElseIf Form1.Button5.Text = "5" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_m
        ElseIf Form1.Button6.Text = "5" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_m
        ElseIf Form1.Button7.Text = "5" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_m
        ElseIf Form1.Button8.Text = "5" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_m
        ElseIf Form1.Button9.Text = "5" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_m
        End If
        If Form1.Button1.Text = "6" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_dm
        ElseIf Form1.Button2.Text = "6" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_dm
        ElseIf Form1.Button3.Text = "6" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_dm
        ElseIf Form1.Button4.Text = "6" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_dm
        ElseIf Form1.Button5.Text = "6" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_dm
        ElseIf Form1.Button6.Text = "6" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_dm
        ElseIf Form1.Button7.Text = "6" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_dm
        ElseIf Form1.Button8.Text = "6" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_dm
        ElseIf Form1.Button9.Text = "6" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_dm
        End If
        If Form1.Button1.Text = "7" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_ie
        ElseIf Form1.Button2.Text = "7" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_ie
        ElseIf Form1.Button3.Text = "7" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_ie
        ElseIf Form1.Button4.Text = "7" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_ie
        ElseIf Form1.Button5.Text = "7" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_ie
        ElseIf Form1.Button6.Text = "7" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_ie
        ElseIf Form1.Button7.Text = "7" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_ie
        ElseIf Form1.Button8.Text = "7" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_ie
        ElseIf Form1.Button9.Text = "7" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_ie
        End If
        If Form1.Button1.Text = "8" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_im
        ElseIf Form1.Button2.Text = "8" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_im
        ElseIf Form1.Button3.Text = "8" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_im
        ElseIf Form1.Button4.Text = "8" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_im
        ElseIf Form1.Button5.Text = "8" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_im
        ElseIf Form1.Button6.Text = "8" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_im
        ElseIf Form1.Button7.Text = "8" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_im
        ElseIf Form1.Button8.Text = "8" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_im
        ElseIf Form1.Button9.Text = "8" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_im
        End If
        ' The gap is matched by Text = "" and gets a picture of its own, so the empty cell is
        ' drawn too; right after a deal this is Button9.
        If Form1.Button1.Text = "" Then
            Form1.Button1.BackgroundImage = My.Resources.homem_id
        ElseIf Form1.Button2.Text = "" Then
            Form1.Button2.BackgroundImage = My.Resources.homem_id
        ElseIf Form1.Button3.Text = "" Then
            Form1.Button3.BackgroundImage = My.Resources.homem_id
        ElseIf Form1.Button4.Text = "" Then
            Form1.Button4.BackgroundImage = My.Resources.homem_id
        ElseIf Form1.Button5.Text = "" Then
            Form1.Button5.BackgroundImage = My.Resources.homem_id
        ElseIf Form1.Button6.Text = "" Then
            Form1.Button6.BackgroundImage = My.Resources.homem_id
        ElseIf Form1.Button7.Text = "" Then
            Form1.Button7.BackgroundImage = My.Resources.homem_id
        ElseIf Form1.Button8.Text = "" Then
            Form1.Button8.BackgroundImage = My.Resources.homem_id
        ElseIf Form1.Button9.Text = "" Then
            Form1.Button9.BackgroundImage = My.Resources.homem_id
        End If
    End Sub
    ''' <summary>
    ''' Reports a win only for the exact solved order, Button1 to Button8 reading "1" to "8" with
    ''' Button9 empty. Any other arrangement, even all tiles in order with the gap elsewhere, leaves
    ''' the board as it is.
    ''' </summary>
    Sub verificar()
        If Form1.Button1.Text = "1" And Form1.Button2.Text = "2" And Form1.Button3.Text = "3" And
   Form1.Button4.Text = "4" And Form1.Button5.Text = "5" And Form1.Button6.Text = "6" And
   Form1.Button7.Text = "7" And Form1.Button8.Text = "8" And Form1.Button9.Text = "" Then
            MessageBox.Show("Parabéns, você ganhou!", "Dificuldade: Fácil", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Disabling all nine buttons stops their Click events, so no more moves can be made
            ' until misturar enables them again.
            Form1.Button1.Enabled = False
            Form1.Button2.Enabled = False
            Form1.Button3.Enabled = False
            Form1.Button4.Enabled = False
            Form1.Button5.Enabled = False
            Form1.Button6.Enabled = False
            Form1.Button7.Enabled = False
            Form1.Button8.Enabled = False
            Form1.Button9.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Starts a new round: unlocks the board, resets click, draws a random order of the numbers 1
    ''' to 8 by rejection, evens its parity and writes it to the buttons with the gap in the last
    ''' cell.
    ''' </summary>
    Sub misturar()
        'mistura os numeros
        Dim n(9) As Integer
        ' pos is the next slot of n to fill, running from 1 to 8; the loop ends once it passes 8,
        ' so only n(1) to n(8) are dealt.
        Dim pos As Integer
        Dim r As Integer
        Dim i As Integer
        ' rep flags that the latest draw is already in n and must be thrown away.
        Dim rep As Boolean = False
        ' Re-enabling undoes the lock that verificar puts on the board after a win.
        Form1.Button1.Enabled = True
        Form1.Button2.Enabled = True
        Form1.Button3.Enabled = True
        Form1.Button4.Enabled = True
        Form1.Button5.Enabled = True
        Form1.Button6.Enabled = True
        Form1.Button7.Enabled = True
        Form1.Button8.Enabled = True
        Form1.Button9.Enabled = True
        ' click is set back to zero for the new deal.
        click = 0
        pos = 1
        n(i) = 1
        ' Each pass draws one value and keeps it only if unused, so the loop runs until eight
        ' distinct values are found; later slots need more retries because fewer values remain
        ' free.
        Do Until pos > 8
            Randomize()
            ' Rnd returns a value in [0, 1), so 8 * Rnd() + 1 lies in [1, 9) and Int truncates it
            ' to a whole number from 1 to 8; for example Rnd() = 0.6 gives 5.8, kept as 5.
            r = Int((8 * Rnd()) + 1)
            ' The scan includes n(pos) itself, which is still 0 at this point and so can never
            ' equal a draw of 1 to 8.
            For i = 1 To pos
                If n(i) = r Then
                    rep = True
                    Exit For
                End If
            Next
            ' A duplicate clears the flag for the next draw and leaves pos unchanged, so the same
            ' slot is tried again.
            If rep = True Then
                rep = False
            Else
                ' Example: with n(1) = 3 and pos = 2, a draw of 3 is rejected, while a draw of 7
                ' gives n(2) = 7 and pos = 3.
                n(pos) = r
                pos = pos + 1
            End If
        Loop
        ' An odd order could never be won, so acertarParidade makes the deal even.
        acertarParidade(n, 8)
        ' Assigning an Integer to Text stores its digits as a string, such as "3", which is the
        ' form modelo and verificar compare against. Parity matters because, with the gap in the
        ' last cell, a deal like 2,1,3,4,5,6,7,8 has one out-of-order pair and can never be slid
        ' into 1 to 8.
        Form1.Button1.Text = n(1)
        Form1.Button2.Text = n(2)
        Form1.Button3.Text = n(3)
        Form1.Button4.Text = n(4)
        Form1.Button5.Text = n(5)
        Form1.Button6.Text = n(6)
        Form1.Button7.Text = n(7)
        Form1.Button8.Text = n(8)
        ' Button9 always starts as the gap, the position that both the parity rule and the win
        ' check assume.
        Form1.Button9.Text = ""

    End Sub

End Module
