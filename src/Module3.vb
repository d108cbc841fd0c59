' Runs the hard level of a sliding-number puzzle whose 30 tiles are Form4's buttons, with 29
' numbered tiles and one blank. The board exists only as the buttons' Text values, which both
' routines read or write. misturar3 enables every tile, draws a random order of 1 to 29 without
' repeats, evens it with acertarParidade, then writes it to Button1 through Button29 and leaves
' Button30 blank. verificar3 compares those same texts against the solved order and, on a match,
' stops Form4.Timer1, congratulates the player and locks the board until the next misturar3.
Partial Module Module3

    Public Sub verificar3()
        ' The comparisons are on strings, so a tile matches only when its Text is exactly the
        ' digits of its position. The board counts as solved only with 1 to 29 in button order and
        ' Button30 as the blank tile. And evaluates every comparison, even after one fails.
        If Form4.Button1.Text = "1" And Form4.Button2.Text = "2" And Form4.Button3.Text = "3" And Form4.Button4.Text = "4" And Form4.Button5.Text = "5" And Form4.Button6.Text = "6" And Form4.Button7.Text = "7" And Form4.Button8.Text = "8" And Form4.Button9.Text = "9" And Form4.Button10.Text = "10" And Form4.Button11.Text = "11" And Form4.Button12.Text = "12" And Form4.Button13.Text = "13" And Form4.Button14.Text = "14" And Form4.Button15.Text = "15" And Form4.Button16.Text = "16" And Form4.Button17.Text = "17" And Form4.Button18.Text = "18" And Form4.Button19.Text = "19" And Form4.Button20.Text = "20" And Form4.Button21.Text = "21" And Form4.Button22.Text = "22" And Form4.Button23.Text = "23" And Form4.Button24.Text = "24" And Form4.Button25.Text = "25" And Form4.Button26.Text = "26" And Form4.Button27.Text = "27" And Form4.Button28.Text = "28" And Form4.Button29.Text = "29" And Form4.Button30.Text = "" Then
            ' The timer is stopped before the modal message box, so time spent with the dialog
            ' open is not counted.
            Form4.Timer1.Stop()
            MessageBox.Show("Parabéns, você ganhou!", "Dificuldade: Díficil", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Disabling every tile freezes the solved board so no further moves can be made.
            Form4.Button1.Enabled = False
            Form4.Button2.Enabled = False
            Form4.Button3.Enabled = False
            Form4.Button4.Enabled = False
            Form4.Button5.Enabled = False
            Form4.Button6.Enabled = False
            Form4.Button7.Enabled = False
            Form4.Button8.Enabled = False
            Form4.Button9.Enabled = False
            Form4.Button10.Enabled = False
            Form4.Button11.Enabled = False
            Form4.Button12.Enabled = False
            Form4.Button13.Enabled = False
            Form4.Button14.Enabled = False
            Form4.Button15.Enabled = False
            Form4.Button16.Enabled = False
            Form4.Button17.Enabled = False
            Form4.Button18.Enabled = False
            Form4.Button19.Enabled = False
            Form4.Button20.Enabled = False
            Form4.Button21.Enabled = False
            Form4.Button22.Enabled = False
            Form4.Button23.Enabled = False
            Form4.Button24.Enabled = False
            Form4.Button25.Enabled = False
            Form4.Button26.Enabled = False
            Form4.Button27.Enabled = False
            Form4.Button28.Enabled = False
            Form4.Button29.Enabled = False
            Form4.Button30.Enabled = False
        End If
    End Sub

    Public Sub misturar3()
        ' Tiles must be re-enabled here because a previous win in verificar3 left them all
        ' disabled.
        Form4.Button1.Enabled = True
        Form4.Button2.Enabled = True
        Form4.Button3.Enabled = True
        Form4.Button4.Enabled = True
        Form4.Button5.Enabled = True
        Form4.Button6.Enabled = True
        Form4.Button7.Enabled = True
        Form4.Button8.Enabled = True
        Form4.Button9.Enabled = True
        Form4.Button10.Enabled = True
        Form4.Button11.Enabled = True
        Form4.Button12.Enabled = True
        Form4.Button13.Enabled = True
        Form4.Button14.Enabled = True
        Form4.Button15.Enabled = True
        Form4.Button16.Enabled = True
        Form4.Button17.Enabled = True
        Form4.Button18.Enabled = True
        Form4.Button19.Enabled = True
        Form4.Button20.Enabled = True
        Form4.Button21.Enabled = True
        Form4.Button22.Enabled = True
        Form4.Button23.Enabled = True
        Form4.Button24.Enabled = True
        Form4.Button25.Enabled = True
        Form4.Button26.Enabled = True
        Form4.Button27.Enabled = True
        Form4.Button28.Enabled = True
        Form4.Button29.Enabled = True
        Form4.Button30.Enabled = True
        ' The array has slots 0 to 30, but only slots 1 to 29 are filled and shown.
        Dim todos(30) As Integer
        Dim cont, posicao, sorteado As Integer
        Dim repetido As Boolean = False
        posicao = 1
        ' cont is still 0 here, so this writes slot 0, which the duplicate scan never reads.
        todos(cont) = 1
        ' posicao is the next free slot, so the loop ends once slots 1 to 29 are filled.
        Do Until posicao > 29
            Randomize()
            ' Rnd gives a value from 0 up to but not including 1, so the result is always 1 to 29.
            ' For example, Rnd = 0.5 gives 29 × 0.5 + 1 = 15.5, which Int truncates to 15.
            sorteado = Int((29 * Rnd()) + 1)
            ' The scan includes the still-empty slot posicao, which holds 0 and never matches a
            ' draw.
            For cont = 1 To posicao
                If todos(cont) = sorteado Then
                    repetido = True
                    Exit For
                End If
            Next
            ' A repeated draw is discarded without moving posicao, so the loop simply draws again.
            ' The flag is cleared so the next draw starts unmarked.
            If repetido Then
                repetido = False
            Else
                todos(posicao) = sorteado
                posicao = posicao + 1
            End If
        Loop
        ' An odd order could never be won, so acertarParidade makes the deal even.
        acertarParidade(todos, 29)
        ' Each Integer is converted implicitly to its decimal text, for example 7 becomes "7".
        ' This is the form verificar3 compares against.
        Form4.Button1.Text = todos(1)
        Form4.Button2.Text = todos(2)
        Form4.Button3.Text = todos(3)
        Form4.Button4.Text = todos(4)
        Form4.Button5.Text = todos(5)
        Form4.Button6.Text = todos(6)
        Form4.Button7.Text = todos(7)
        Form4.Button8.Text = todos(8)
        Form4.Button9.Text = todos(9)
        Form4.Button10.Text = todos(10)
        Form4.Button11.Text = todos(11)
        Form4.Button12.Text = todos(12)
        Form4.Button13.Text = todos(13)
        Form4.Button14.Text = todos(14)
        Form4.Button15.Text = todos(15)
        Form4.Button16.Text = todos(16)
        Form4.Button17.Text = todos(17)
        Form4.Button18.Text = todos(18)
        Form4.Button19.Text = todos(19)
        Form4.Button20.Text = todos(20)
        Form4.Button21.Text = todos(21)
        Form4.Button22.Text = todos(22)
        Form4.Button23.Text = todos(23)
        Form4.Button24.Text = todos(24)
        Form4.Button25.Text = todos(25)
        Form4.Button26.Text = todos(26)
        Form4.Button27.Text = todos(27)
        Form4.Button28.Text = todos(28)
        Form4.Button29.Text = todos(29)
        ' The blank always starts in the last position, matching where verificar3 expects it in
        ' the solved board.
        Form4.Button30.Text = ""
    End Sub
End Module
