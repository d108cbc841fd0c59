' Sets up and checks a 53-tile number puzzle on Form5, where Button1 to Button54 hold the tiles as
' text and an empty text marks the gap. misturar4 starts a round: it re-enables all 54 buttons and
' builds a random order of 1 to 53. It passes that order to acertarParidade, writes it onto
' Button1 to Button53, and blanks Button54. verificar4 reads the same button texts and, when they
' show 1 to 53 in order with the gap last, announces the win and disables the board. The two
' routines share no state but Form5's buttons, so the disabling done by verificar4 stays in force
' until misturar4 runs again.
Partial Module Module4

    ''' <summary>
    ''' Win test: it passes only for the exact solved layout, with Button1 to Button53 showing "1"
    ''' to "53" in order and Button54 blank.
    ''' </summary>
    Sub verificar4()
        ' VB's And does not short-circuit, so all 54 Text properties are read on every call, even
        ' after an early mismatch. The tests compare strings, so a tile reading "01" or " 1" would
        ' not count, and Button54 must be exactly "" for the win to register.
        If Form5.Button1.Text = "1" And
            Form5.Button2.Text = "2" And
            Form5.Button3.Text = "3" And
            Form5.Button4.Text = "4" And
            Form5.Button5.Text = "5" And
            Form5.Button6.Text = "6" And
            Form5.Button7.Text = "7" And
            Form5.Button8.Text = "8" And
            Form5.Button9.Text = "9" And
            Form5.Button10.Text = "10" And
            Form5.Button11.Text = "11" And
            Form5.Button12.Text = "12" And
            Form5.Button13.Text = "13" And
            Form5.Button14.Text = "14" And
            Form5.Button15.Text = "15" And
            Form5.Button16.Text = "16" And
            Form5.Button17.Text = "17" And
            Form5.Button18.Text = "18" And
            Form5.Button19.Text = "19" And
            Form5.Button20.Text = "20" And
            Form5.Button21.Text = "21" And
            Form5.Button22.Text = "22" And
            Form5.Button23.Text = "23" And
            Form5.Button24.Text = "24" And
            Form5.Button25.Text = "25" And
            Form5.Button26.Text = "26" And
            Form5.Button27.Text = "27" And
            Form5.Button28.Text = "28" And
            Form5.Button29.Text = "29" And
            Form5.Button30.Text = "30" And
            Form5.Button31.Text = "31" And
            Form5.Button32.Text = "32" And
            Form5.Button33.Text = "33" And
            Form5.Button34.Text = "34" And
            Form5.Button35.Text = "35" And
            Form5.Button36.Text = "36" And
            Form5.Button37.Text = "37" And
            Form5.Button38.Text = "38" And
            Form5.Button39.Text = "39" And
            Form5.Button40.Text = "40" And
            Form5.Button41.Text = "41" And
            Form5.Button42.Text = "42" And
            Form5.Button43.Text = "43" And
            Form5.Button44.Text = "44" And
            Form5.Button45.Text = "45" And
            Form5.Button46.Text = "46" And
            Form5.Button47.Text = "47" And
            Form5.Button48.Text = "48" And
            Form5.Button49.Text = "49" And
            Form5.Button50.Text = "50" And
            Form5.Button51.Text = "51" And
            Form5.Button52.Text = "52" And
            Form5.Button53.Text = "53" And
            Form5.Button54.Text = "" Then

            ' Shown once per successful call; the caption names the difficulty level this board
            ' belongs to.
            MessageBox.Show("Parabéns, você ganhou!", "Dificuldade: Insano", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            ' Disabling every tile freezes the solved board so no further clicks change it;
            ' misturar4 is the only code here that enables the buttons again.
            Form5.Button1.Enabled = False
            Form5.Button2.Enabled = False
            Form5.Button3.Enabled = False
            Form5.Button4.Enabled = False
            Form5.Button5.Enabled = False
            Form5.Button6.Enabled = False
            Form5.Button7.Enabled = False
            Form5.Button8.Enabled = False
            Form5.Button9.Enabled = False
            Form5.Button10.Enabled = False
            Form5.Button11.Enabled = False
            Form5.Button12.Enabled = False
            Form5.Button13.Enabled = False
            Form5.Button14.Enabled = False
            Form5.Button15.Enabled = False
            Form5.Button16.Enabled = False
            Form5.Button17.Enabled = False
            Form5.Button18.Enabled = False
            Form5.Button19.Enabled = False
            Form5.Button20.Enabled = False
            Form5.Button21.Enabled = False
            Form5.Button22.Enabled = False
            Form5.Button23.Enabled = False
            Form5.Button24.Enabled = False
            Form5.Button25.Enabled = False
            Form5.Button26.Enabled = False
            Form5.Button27.Enabled = False
            Form5.Button28.Enabled = False
            Form5.Button29.Enabled = False
            Form5.Button30.Enabled = False
            Form5.Button31.Enabled = False
            Form5.Button32.Enabled = False
            Form5.Button33.Enabled = False
            Form5.Button34.Enabled = False
            Form5.Button35.Enabled = False
            Form5.Button36.Enabled = False
            Form5.Button37.Enabled = False
            Form5.Button38.Enabled = False
            Form5.Button39.Enabled = False
            Form5.Button40.Enabled = False
            Form5.Button41.Enabled = False
            Form5.Button42.Enabled = False
            Form5.Button43.Enabled = False
            Form5.Button44.Enabled = False
            Form5.Button45.Enabled = False
            Form5.Button46.Enabled = False
            Form5.Button47.Enabled = False
            Form5.Button48.Enabled = False
            Form5.Button49.Enabled = False
            Form5.Button50.Enabled = False
            Form5.Button51.Enabled = False
            Form5.Button52.Enabled = False
            Form5.Button53.Enabled = False
            Form5.Button54.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Deals a new round by drawing values 1 to 53 at random into arr(1) to arr(53). Each draw is
    ''' kept only if that value is not already present, so the result is a permutation with no
    ''' repeats and no gaps.
    ''' </summary>
    Sub misturar4()
        Dim indice As Integer

        ' Needed because a previous win left all 54 buttons disabled by verificar4; without this
        ' the new deal could not be played.
        Form5.Button1.Enabled = True
        Form5.Button2.Enabled = True
        Form5.Button3.Enabled = True
        Form5.Button4.Enabled = True
        Form5.Button5.Enabled = True
        Form5.Button6.Enabled = True
        Form5.Button7.Enabled = True
        Form5.Button8.Enabled = True
        Form5.Button9.Enabled = True
        Form5.Button10.Enabled = True
        Form5.Button11.Enabled = True
        Form5.Button12.Enabled = True
        Form5.Button13.Enabled = True
        Form5.Button14.Enabled = True
        Form5.Button15.Enabled = True
        Form5.Button16.Enabled = True
        Form5.Button17.Enabled = True
        Form5.Button18.Enabled = True
        Form5.Button19.Enabled = True
        Form5.Button20.Enabled = True
        Form5.Button21.Enabled = True
        Form5.Button22.Enabled = True
        Form5.Button23.Enabled = True
        Form5.Button24.Enabled = True
        Form5.Button25.Enabled = True
        Form5.Button26.Enabled = True
        Form5.Button27.Enabled = True
        Form5.Button28.Enabled = True
        Form5.Button29.Enabled = True
        Form5.Button30.Enabled = True
        Form5.Button31.Enabled = True
        Form5.Button32.Enabled = True
        Form5.Button33.Enabled = True
        Form5.Button34.Enabled = True
        Form5.Button35.Enabled = True
        Form5.Button36.Enabled = True
        Form5.Button37.Enabled = True
        Form5.Button38.Enabled = True
        Form5.Button39.Enabled = True
        Form5.Button40.Enabled = True
        Form5.Button41.Enabled = True
        Form5.Button42.Enabled = True
        Form5.Button43.Enabled = True
        Form5.Button44.Enabled = True
        Form5.Button45.Enabled = True
        Form5.Button46.Enabled = True
        Form5.Button47.Enabled = True
        Form5.Button48.Enabled = True
        Form5.Button49.Enabled = True
        Form5.Button50.Enabled = True
        Form5.Button51.Enabled = True
        Form5.Button52.Enabled = True
        Form5.Button53.Enabled = True
        Form5.Button54.Enabled = True

        ' The bound 54 gives indices 0 to 54; only 1 to 53 are filled and read, one per numbered
        ' button.
        Dim arr(54) As Integer
        Dim LimiteSuperior As Integer
        Dim NumAleatorio As Integer 'Recebe o número randomico'
        Dim repetido As Boolean 'quando encontrar um valor igual, será true'
        repetido = False
        ' LimiteSuperior is the next slot to fill, so the loop stops once slot 53 is filled and it
        ' reaches 54.
        LimiteSuperior = 1
        arr(indice) = 1

        While LimiteSuperior <= 53
            Randomize()
            ' Rnd returns a value in [0, 1), so the draw always lands in 1 to 53. For example, Rnd
            ' of 0 gives 1, and Rnd of 0.999 gives 53 * 0.999 + 1 = 53.947, which Int truncates to
            ' 53.
            NumAleatorio = Int((53 * Rnd() + 1))

            ' The scan also reaches arr(LimiteSuperior), the slot about to be filled; it still
            ' holds 0 there, and a draw is never 0, so it cannot cause a false match.
            For indice = 1 To LimiteSuperior
                If arr(indice) = NumAleatorio Then
                    repetido = True
                    Exit For
                End If
                'Randomize() randomiza, Int() converte para inteiro'

            Next
            ' Clearing the flag here matters: if it stayed True, every later draw would be
            ' rejected and the While loop would never finish.
            If repetido = True Then
                repetido = False
            Else
                ' An accepted value goes into the next free slot. Because repeated values are
                ' rejected, later slots need more draws: with 52 slots filled, only 1 of the 53
                ' possible values is accepted, so each draw has a 1 in 53 chance.
                arr(LimiteSuperior) = NumAleatorio
                LimiteSuperior = LimiteSuperior + 1
            End If
        End While
        ' An odd order could never be won, so acertarParidade makes the deal even.
        acertarParidade(arr, 53)

        ' Assigning an Integer to Text converts it to its decimal string, so arr(1) = 12 shows
        ' "12". That is the same form verificar4 compares against.
        Form5.Button1.Text = arr(1)
        Form5.Button2.Text = arr(2)
        Form5.Button3.Text = arr(3)
        Form5.Button4.Text = arr(4)
        Form5.Button5.Text = arr(5)
        Form5.Button6.Text = arr(6)
        Form5.Button7.Text = arr(7)
        Form5.Button8.Text = arr(8)
        Form5.Button9.Text = arr(9)
        Form5.Button10.Text = arr(10)
        Form5.Button11.Text = arr(11)
        Form5.Button12.Text = arr(12)
        Form5.Button13.Text = arr(13)
        Form5.Button14.Text = arr(14)
        Form5.Button15.Text = arr(15)
        Form5.Button16.Text = arr(16)
        Form5.Button17.Text = arr(17)
        Form5.Button18.Text = arr(18)
        Form5.Button19.Text = arr(19)
        Form5.Button20.Text = arr(20)
        Form5.Button21.Text = arr(21)
        Form5.Button22.Text = arr(22)
        Form5.Button23.Text = arr(23)
        Form5.Button24.Text = arr(24)
        Form5.Button25.Text = arr(25)
        Form5.Button26.Text = arr(26)
        Form5.Button27.Text = arr(27)
        Form5.Button28.Text = arr(28)
        Form5.Button29.Text = arr(29)
        Form5.Button30.Text = arr(30)
        Form5.Button31.Text = arr(31)
        Form5.Button32.Text = arr(32)
        Form5.Button33.Text = arr(33)
        Form5.Button34.Text = arr(34)
        Form5.Button35.Text = arr(35)
        Form5.Button36.Text = arr(36)
        Form5.Button37.Text = arr(37)
        Form5.Button38.Text = arr(38)
        Form5.Button39.Text = arr(39)
        Form5.Button40.Text = arr(40)
        Form5.Button41.Text = arr(41)
        Form5.Button42.Text = arr(42)
        Form5.Button43.Text = arr(43)
        Form5.Button44.Text = arr(44)
        Form5.Button45.Text = arr(45)
        Form5.Button46.Text = arr(46)
        Form5.Button47.Text = arr(47)
        Form5.Button48.Text = arr(48)
        Form5.Button49.Text = arr(49)
        Form5.Button50.Text = arr(50)
        Form5.Button51.Text = arr(51)
        Form5.Button52.Text = arr(52)
        Form5.Button53.Text = arr(53)
        ' The gap always starts in the last position, the same place verificar4 expects it in the
        ' solved layout.
        Form5.Button54.Text = ""

    End Sub

End Module
