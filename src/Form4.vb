''' <summary>
''' Board of Button1 to Button30 in five columns and six rows, numbered left to right and top to
''' bottom. Button30 starts with no text. Label1 shows the seconds of the current game.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Seconds since the board was last dealt. Timer1 adds one per tick; verificar3 stops it on a
    ''' win.
    ''' </summary>
    Private tempo As Integer

    ''' <summary>
    ''' Form2 is shown before this form closes.
    ''' </summary>
    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        ' The menu is shown while this board is still open; if Close ran first, no form would be
        ' open for a moment. Close also disposes this default instance, so the next visit to
        ' Difícil gets a new Form4 whose Load deals a fresh game.
        Form2.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The same new game as in the Load handler.
    ''' </summary>
    Private Sub MisturarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MisturarToolStripMenuItem.Click
        ' This serves both to give up on a game and to play again after a win, because recomecar
        ' restarts Timer1 after verificar3 has stopped it.
        recomecar()
    End Sub

    ''' <summary>
    ''' Unlike the Menu item, this shows nothing first. With the menu already closed, no window is
    ''' left open.
    ''' </summary>
    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each tick counts one more and rewrites the whole label, so after three ticks Label1 reads
    ''' "Tempo = 3". Once verificar3 stops the timer, the label keeps the final count until
    ''' recomecar.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        tempo += 1
        Label1.Text = "Tempo = " & tempo
    End Sub

    ''' <summary>
    ''' Each tile handler passes the clicked button with every button directly above, below, left or
    ''' right of it, through the move rule of the medium board (confere2). Corners list two, edge
    ''' tiles three, inner tiles four. Button n sits at row (n-1)\5 and column (n-1) Mod 5.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Button1 is the top-left corner, at row 0 and column 0, so only Button2 to its right and
        ' Button6 below it (1 + 5) can hold the blank. The board has one blank, so at most one of
        ' these calls moves anything. After a move the clicked tile is the blank, so the other
        ' call finds no blank to move into.
        confere2(Button1, Button2)
        confere2(Button1, Button6)

        ' The calls above change only Text. modelo3 comes next to repaint all thirty tiles from
        ' their labels, and verificar3 runs last so it judges the layout this click produced. A
        ' click with no blank beside it still repaints and checks, with nothing changed.
        modelo3()
        verificar3()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        confere2(Button2, Button1)
        confere2(Button2, Button3)
        confere2(Button2, Button7)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        confere2(Button3, Button2)
        confere2(Button3, Button4)
        confere2(Button3, Button8)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        confere2(Button4, Button3)
        confere2(Button4, Button5)
        confere2(Button4, Button9)

        modelo3()
        verificar3()
    End Sub

    ''' <summary>
    ''' Button5 ends the first row (column 4), so it has no right neighbour. Button6 starts the next
    ''' row and is not beside it, so Button10 below takes its place in the list.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        confere2(Button5, Button4)
        confere2(Button5, Button10)

        modelo3()
        verificar3()
    End Sub

    ''' <summary>
    ''' Button6 starts row 1 at column 0, with Button1 above, Button7 to the right and Button11
    ''' below. Button5 ends the row above and is not its left neighbour.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        confere2(Button6, Button1)
        confere2(Button6, Button7)
        confere2(Button6, Button11)

        modelo3()
        verificar3()
    End Sub

    ''' <summary>
    ''' For this inner tile, 7 gives row (7-1)\5 = 1 and column (7-1) Mod 5 = 1, so its neighbours
    ''' are 7-5 = 2, 7-1 = 6, 7+1 = 8 and 7+5 = 12.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        confere2(Button7, Button2)
        confere2(Button7, Button6)
        confere2(Button7, Button8)
        confere2(Button7, Button12)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        confere2(Button8, Button3)
        confere2(Button8, Button7)
        confere2(Button8, Button9)
        confere2(Button8, Button13)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        confere2(Button9, Button4)
        confere2(Button9, Button8)
        confere2(Button9, Button10)
        confere2(Button9, Button14)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        confere2(Button10, Button5)
        confere2(Button10, Button9)
        confere2(Button10, Button15)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        confere2(Button11, Button6)
        confere2(Button11, Button12)
        confere2(Button11, Button16)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        confere2(Button12, Button7)
        confere2(Button12, Button11)
        confere2(Button12, Button13)
        confere2(Button12, Button17)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        confere2(Button13, Button8)
        confere2(Button13, Button12)
        confere2(Button13, Button14)
        confere2(Button13, Button18)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        confere2(Button14, Button9)
        confere2(Button14, Button13)
        confere2(Button14, Button15)
        confere2(Button14, Button19)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        confere2(Button15, Button10)
        confere2(Button15, Button14)
        confere2(Button15, Button20)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        confere2(Button16, Button11)
        confere2(Button16, Button17)
        confere2(Button16, Button21)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        confere2(Button17, Button12)
        confere2(Button17, Button16)
        confere2(Button17, Button18)
        confere2(Button17, Button22)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        confere2(Button18, Button13)
        confere2(Button18, Button17)
        confere2(Button18, Button19)
        confere2(Button18, Button23)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        confere2(Button19, Button14)
        confere2(Button19, Button18)
        confere2(Button19, Button20)
        confere2(Button19, Button24)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        confere2(Button20, Button15)
        confere2(Button20, Button19)
        confere2(Button20, Button25)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        confere2(Button21, Button16)
        confere2(Button21, Button22)
        confere2(Button21, Button26)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        confere2(Button22, Button17)
        confere2(Button22, Button21)
        confere2(Button22, Button23)
        confere2(Button22, Button27)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        confere2(Button23, Button18)
        confere2(Button23, Button22)
        confere2(Button23, Button24)
        confere2(Button23, Button28)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        confere2(Button24, Button19)
        confere2(Button24, Button23)
        confere2(Button24, Button25)
        confere2(Button24, Button29)

        modelo3()
        verificar3()
    End Sub

    ''' <summary>
    ''' Button25 is at row 4, column 4, on the right edge. When Button30 below it is blank, a click
    ''' here slides this label down into it.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        confere2(Button25, Button20)
        confere2(Button25, Button24)
        confere2(Button25, Button30)

        modelo3()
        verificar3()
    End Sub

    ''' <summary>
    ''' Button26 is the bottom-left corner, at row 5 and column 0, so only Button21 above and
    ''' Button27 to its right are listed.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        confere2(Button26, Button21)
        confere2(Button26, Button27)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        confere2(Button27, Button22)
        confere2(Button27, Button26)
        confere2(Button27, Button28)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        confere2(Button28, Button23)
        confere2(Button28, Button27)
        confere2(Button28, Button29)

        modelo3()
        verificar3()
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        confere2(Button29, Button24)
        confere2(Button29, Button28)
        confere2(Button29, Button30)

        modelo3()
        verificar3()
    End Sub

    ''' <summary>
    ''' Button30 is the bottom-right corner and the blank's starting cell. Clicking it while it is
    ''' blank moves nothing, because neither Button25 nor Button29 is the blank.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        confere2(Button30, Button25)
        confere2(Button30, Button29)

        modelo3()
        verificar3()
    End Sub

    ''' <summary>
    ''' Load runs when an instance is first shown. Each entry from the menu is a new instance, so it
    ''' starts through recomecar with a fresh deal and the clock at 0.
    ''' </summary>
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        recomecar()
    End Sub

    ''' <summary>
    ''' A new game: misturar3 runs before modelo3, and the clock starts again from 0.
    ''' </summary>
    Private Sub recomecar()
        ' The deal must come first. modelo3 paints from the labels, so swapping the two calls
        ' would put the previous layout's pictures on the new labels.
        misturar3()
        modelo3()
        ' tempo and Label1 are reset together, so an old time, including the final count left
        ' after a win, disappears at once and not on the next tick.
        tempo = 0
        Label1.Text = "Tempo = " & tempo
        ' After a win verificar3 has stopped Timer1, so this Start resumes the clock. When
        ' Misturar is chosen mid-game, the timer is already running and keeps running.
        Timer1.Start()
    End Sub
End Class
