''' <summary>
''' Treats the 54 buttons as a grid of nine rows of six, numbered left to right and top to bottom.
''' Each click handler passes the clicked button to Confere4, paired in turn with each button
''' directly above, left, right and below it. It then calls Module4.verificar4 and finally
''' Module4.modelo4. Loading the form and choosing the Misturar menu item both run Module4.misturar4
''' followed by Module4.modelo4. Every handler that calls into Module4 ends with modelo4, so that
''' call always comes after the other work for the event.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Runs the same two calls, in the same order, as the Misturar menu item, so opening the form
    ''' and choosing that item go through the same steps.
    ''' </summary>
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Module4.misturar4()
        ' modelo4 follows misturar4 here, and verificar4 in every button handler, so it always
        ' runs after the other Module4 work for the event.
        Module4.modelo4()
    End Sub

    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        ' Form2 is VB's default form instance, so repeated use of this item shows that one
        ' instance rather than building new ones. It is shown before this form closes.
        Form2.Show()
        ' Closing this form ends its handlers; the next step on the board happens only if the form
        ' is opened again, when Load runs misturar4 again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats the Load sequence on demand, so the player can call misturar4 again without
    ''' reopening the form.
    ''' </summary>
    Private Sub MisturarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MisturarToolStripMenuItem.Click
        Module4.misturar4()
        Module4.modelo4()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        ' Sair only closes this form. Unlike the Menu item, it opens no other form first.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Button1 is the top-left corner at row 1, column 1. It has just two neighbours: Button2 to
    ''' its right (1+1) and Button7 below it (1+6). Nothing lies above or to its left.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' In every call on this form, the clicked button is the first argument and the neighbour
        ' is the second. Neighbours are listed in ascending number, which gives the order up,
        ' left, right, down.
        Confere4(Button1, Button2)
        Confere4(Button1, Button7)
        ' verificar4 runs only after every neighbour pair for this click has gone through
        ' Confere4, so it sees the result of the whole click rather than of one pair.
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button2 sits on the top edge, with Button1 to its left, Button3 to its right and Button8
    ''' below (2+6). There is no upper pair, because 2-6 falls before Button1.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Confere4(Button2, Button1)
        Confere4(Button2, Button3)
        Confere4(Button2, Button8)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Confere4(Button3, Button2)
        Confere4(Button3, Button4)
        Confere4(Button3, Button9)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Confere4(Button4, Button3)
        Confere4(Button4, Button5)
        Confere4(Button4, Button10)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Confere4(Button5, Button4)
        Confere4(Button5, Button6)
        Confere4(Button5, Button11)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button6 ends the first row, so its neighbours are Button5 (left) and Button12 (below, 6+6).
    ''' Button7, though numbered 6+1, starts row two and is not paired; pairing it would join the
    ''' end of one row to the start of the next.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Confere4(Button6, Button5)
        Confere4(Button6, Button12)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button7 starts row two. Its neighbours are Button1 above (7-6), Button8 to the right and
    ''' Button13 below (7+6). Button6 is left out because it ends row one.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Confere4(Button7, Button1)
        Confere4(Button7, Button8)
        Confere4(Button7, Button13)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button8 is the first button with all four neighbours: Button2 (8-6), Button7 (8-1), Button9
    ''' (8+1) and Button14 (8+6). The 28 buttons in rows two to eight, columns two to five, all
    ''' follow this four-call pattern.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Confere4(Button8, Button2)
        Confere4(Button8, Button7)
        Confere4(Button8, Button9)
        Confere4(Button8, Button14)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Confere4(Button9, Button3)
        Confere4(Button9, Button8)
        Confere4(Button9, Button10)
        Confere4(Button9, Button15)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Confere4(Button10, Button4)
        Confere4(Button10, Button9)
        Confere4(Button10, Button11)
        Confere4(Button10, Button16)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Confere4(Button11, Button5)
        Confere4(Button11, Button10)
        Confere4(Button11, Button12)
        Confere4(Button11, Button17)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button12 is on the right edge of row two: Button6 above, Button11 left and Button18 below.
    ''' Button13 is skipped because it opens row three.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Confere4(Button12, Button6)
        Confere4(Button12, Button11)
        Confere4(Button12, Button18)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button13 is on the left edge, so its pairs are Button7 (13-6), Button14 (13+1) and Button19
    ''' (13+6). Each left-edge button (1, 7, 13, 19, 25, 31, 37, 43, 49) omits the n-1 pair.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Confere4(Button13, Button7)
        Confere4(Button13, Button14)
        Confere4(Button13, Button19)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Confere4(Button14, Button8)
        Confere4(Button14, Button13)
        Confere4(Button14, Button15)
        Confere4(Button14, Button20)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Confere4(Button15, Button9)
        Confere4(Button15, Button14)
        Confere4(Button15, Button16)
        Confere4(Button15, Button21)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Confere4(Button16, Button10)
        Confere4(Button16, Button15)
        Confere4(Button16, Button17)
        Confere4(Button16, Button22)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Confere4(Button17, Button11)
        Confere4(Button17, Button16)
        Confere4(Button17, Button18)
        Confere4(Button17, Button23)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Each right-edge button (6, 12, 18, 24, 30, 36, 42, 48, 54) omits the n+1 pair. Button18
    ''' pairs only with Button12, Button17 and Button24.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Confere4(Button18, Button12)
        Confere4(Button18, Button17)
        Confere4(Button18, Button24)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Confere4(Button19, Button13)
        Confere4(Button19, Button20)
        Confere4(Button19, Button25)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Confere4(Button20, Button14)
        Confere4(Button20, Button19)
        Confere4(Button20, Button21)
        Confere4(Button20, Button26)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Confere4(Button21, Button15)
        Confere4(Button21, Button20)
        Confere4(Button21, Button22)
        Confere4(Button21, Button27)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Confere4(Button22, Button16)
        Confere4(Button22, Button21)
        Confere4(Button22, Button23)
        Confere4(Button22, Button28)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Confere4(Button23, Button17)
        Confere4(Button23, Button22)
        Confere4(Button23, Button24)
        Confere4(Button23, Button29)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Confere4(Button24, Button18)
        Confere4(Button24, Button23)
        Confere4(Button24, Button30)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button25 starts row five: Button19 above, Button26 right and Button31 below. It follows the
    ''' same three-call left-edge pattern as Button13.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Confere4(Button25, Button19)
        Confere4(Button25, Button26)
        Confere4(Button25, Button31)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Confere4(Button26, Button20)
        Confere4(Button26, Button25)
        Confere4(Button26, Button27)
        Confere4(Button26, Button32)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Confere4(Button27, Button21)
        Confere4(Button27, Button26)
        Confere4(Button27, Button28)
        Confere4(Button27, Button33)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button28 is an interior button at row five, column four. Its pairs work out as 28-6=22,
    ''' 28-1=27, 28+1=29 and 28+6=34.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Confere4(Button28, Button22)
        Confere4(Button28, Button27)
        Confere4(Button28, Button29)
        Confere4(Button28, Button34)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Confere4(Button29, Button23)
        Confere4(Button29, Button28)
        Confere4(Button29, Button30)
        Confere4(Button29, Button35)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Confere4(Button30, Button24)
        Confere4(Button30, Button29)
        Confere4(Button30, Button36)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Confere4(Button31, Button25)
        Confere4(Button31, Button32)
        Confere4(Button31, Button37)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Confere4(Button32, Button26)
        Confere4(Button32, Button31)
        Confere4(Button32, Button33)
        Confere4(Button32, Button38)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Confere4(Button33, Button27)
        Confere4(Button33, Button32)
        Confere4(Button33, Button34)
        Confere4(Button33, Button39)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Confere4(Button34, Button28)
        Confere4(Button34, Button33)
        Confere4(Button34, Button35)
        Confere4(Button34, Button40)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Confere4(Button35, Button29)
        Confere4(Button35, Button34)
        Confere4(Button35, Button36)
        Confere4(Button35, Button41)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button36 ends row six: Button30 above, Button35 left and Button42 below. Button37 is not
    ''' paired because it opens row seven.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Confere4(Button36, Button30)
        Confere4(Button36, Button35)
        Confere4(Button36, Button42)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Confere4(Button37, Button31)
        Confere4(Button37, Button38)
        Confere4(Button37, Button43)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Confere4(Button38, Button32)
        Confere4(Button38, Button37)
        Confere4(Button38, Button39)
        Confere4(Button38, Button44)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Confere4(Button39, Button33)
        Confere4(Button39, Button38)
        Confere4(Button39, Button40)
        Confere4(Button39, Button45)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Confere4(Button40, Button34)
        Confere4(Button40, Button39)
        Confere4(Button40, Button41)
        Confere4(Button40, Button46)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Confere4(Button41, Button35)
        Confere4(Button41, Button40)
        Confere4(Button41, Button42)
        Confere4(Button41, Button47)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Confere4(Button42, Button36)
        Confere4(Button42, Button41)
        Confere4(Button42, Button48)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button43 starts row eight. Its neighbours are Button37 above, Button44 right and Button49
    ''' below, the last left-edge button that still has a row beneath it.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        Confere4(Button43, Button37)
        Confere4(Button43, Button44)
        Confere4(Button43, Button49)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        Confere4(Button44, Button38)
        Confere4(Button44, Button43)
        Confere4(Button44, Button45)
        Confere4(Button44, Button50)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        Confere4(Button45, Button39)
        Confere4(Button45, Button44)
        Confere4(Button45, Button46)
        Confere4(Button45, Button51)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        Confere4(Button46, Button40)
        Confere4(Button46, Button45)
        Confere4(Button46, Button47)
        Confere4(Button46, Button52)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        Confere4(Button47, Button41)
        Confere4(Button47, Button46)
        Confere4(Button47, Button48)
        Confere4(Button47, Button53)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        Confere4(Button48, Button42)
        Confere4(Button48, Button47)
        Confere4(Button48, Button54)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button49 is the bottom-left corner, so it has only two pairs: Button43 above (49-6) and
    ''' Button50 to its right. 49+6=55 lies past the last button.
    ''' </summary>
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        Confere4(Button49, Button43)
        Confere4(Button49, Button50)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button50 is on the bottom row: Button44 above, Button49 left and Button51 right. There is no
    ''' lower pair, because 50+6=56 exceeds 54, and the same holds for Button51 to Button53.
    ''' </summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        Confere4(Button50, Button44)
        Confere4(Button50, Button49)
        Confere4(Button50, Button51)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        Confere4(Button51, Button45)
        Confere4(Button51, Button50)
        Confere4(Button51, Button52)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        Confere4(Button52, Button46)
        Confere4(Button52, Button51)
        Confere4(Button52, Button53)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        Confere4(Button53, Button47)
        Confere4(Button53, Button52)
        Confere4(Button53, Button54)
        Module4.verificar4()
        Module4.modelo4()
    End Sub

    ''' <summary>
    ''' Button54 is the bottom-right corner and the last button. It pairs only with Button48 above
    ''' (54-6) and Button53 to its left, which matches Button1's two-pair handling at the opposite
    ''' corner.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        Confere4(Button54, Button48)
        Confere4(Button54, Button53)
        Module4.verificar4()
        Module4.modelo4()
    End Sub
End Class
