''' <summary>
''' Runs a board of twenty buttons wired as a grid four wide and five tall. Each button's click
''' handler passes itself with each of its orthogonal neighbours to confere2, then calls modelo2 and
''' verificar2 in that order. For button n the row is (n-1)\4 and the column is (n-1) Mod 4, and its
''' neighbours are n-4, n+4, and n±1 only within the same row. So corners pass two pairs, edge
''' buttons three and inner buttons four. Loading the form and the shuffle menu item both call
''' misturar2 then modelo2, without verificar2, and another menu item switches to Form2.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Form2 is shown before this form closes, so the other window is up by the time Me.Close runs.
    ''' </summary>
    Private Sub MenuToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form2.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the same misturar2 then modelo2 pair as the Load handler, so a mid-game reshuffle goes
    ''' through the start-up steps; verificar2 is not called here.
    ''' </summary>
    Private Sub MisturarToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles MisturarToolStripMenuItem.Click
        misturar2()
        modelo2()
    End Sub

    Private Sub SairToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button1 is the top-left corner, so only Button2 on its right and Button5 below it are
    ''' passed, with the clicked button always as the first argument.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        confere2(Button1, Button2)
        confere2(Button1, Button5)

        ' modelo2 runs only after every confere2 call for this click, and verificar2 runs last;
        ' all twenty button handlers keep this order.
        modelo2()
        verificar2()
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        confere2(Button2, Button1)
        confere2(Button2, Button3)
        confere2(Button2, Button6)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        confere2(Button3, Button2)
        confere2(Button3, Button4)
        confere2(Button3, Button7)

        modelo2()
        verificar2()
    End Sub

    ''' <summary>
    ''' Button4 is the top-right corner: 4+1 would wrap into row 2, so only Button3 to the left and
    ''' Button8 below are passed.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        confere2(Button4, Button3)
        confere2(Button4, Button8)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        confere2(Button5, Button1)
        confere2(Button5, Button6)
        confere2(Button5, Button9)

        modelo2()
        verificar2()
    End Sub

    ''' <summary>
    ''' Inner cell at row 2, column 2: n=6 gives 6-4=2 above, 6+4=10 below, 5 to the left and 7 to
    ''' the right, four pairs in all.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        confere2(Button6, Button2)
        confere2(Button6, Button5)
        confere2(Button6, Button7)
        confere2(Button6, Button10)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        confere2(Button7, Button3)
        confere2(Button7, Button6)
        confere2(Button7, Button8)
        confere2(Button7, Button11)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        confere2(Button8, Button4)
        confere2(Button8, Button7)
        confere2(Button8, Button12)

        modelo2()
        verificar2()
    End Sub

    ''' <summary>
    ''' Button9 starts row 3, so n-1=8 is skipped because Button8 ends row 2 rather than sitting to
    ''' its left.
    ''' </summary>
    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        confere2(Button9, Button5)
        confere2(Button9, Button10)
        confere2(Button9, Button13)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        confere2(Button10, Button6)
        confere2(Button10, Button9)
        confere2(Button10, Button11)
        confere2(Button10, Button14)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button11_Click_1(sender As Object, e As EventArgs) Handles Button11.Click
        confere2(Button11, Button7)
        confere2(Button11, Button10)
        confere2(Button11, Button12)
        confere2(Button11, Button15)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button12_Click_1(sender As Object, e As EventArgs) Handles Button12.Click
        confere2(Button12, Button8)
        confere2(Button12, Button11)
        confere2(Button12, Button16)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button13_Click_1(sender As Object, e As EventArgs) Handles Button13.Click
        confere2(Button13, Button9)
        confere2(Button13, Button14)
        confere2(Button13, Button17)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button14_Click_1(sender As Object, e As EventArgs) Handles Button14.Click
        confere2(Button14, Button10)
        confere2(Button14, Button13)
        confere2(Button14, Button15)
        confere2(Button14, Button18)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click
        confere2(Button15, Button11)
        confere2(Button15, Button14)
        confere2(Button15, Button16)
        confere2(Button15, Button19)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button16_Click_1(sender As Object, e As EventArgs) Handles Button16.Click
        confere2(Button16, Button12)
        confere2(Button16, Button15)
        confere2(Button16, Button20)

        modelo2()
        verificar2()
    End Sub

    ''' <summary>
    ''' Bottom-left corner: 17+4 would be 21, past the last button, and column 0 has no left
    ''' neighbour, which leaves Button13 and Button18.
    ''' </summary>
    Private Sub Button17_Click_1(sender As Object, e As EventArgs) Handles Button17.Click
        confere2(Button17, Button13)
        confere2(Button17, Button18)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button18_Click_1(sender As Object, e As EventArgs) Handles Button18.Click
        confere2(Button18, Button14)
        confere2(Button18, Button17)
        confere2(Button18, Button19)

        modelo2()
        verificar2()
    End Sub

    Private Sub Button19_Click_1(sender As Object, e As EventArgs) Handles Button19.Click
        confere2(Button19, Button15)
        confere2(Button19, Button18)
        confere2(Button19, Button20)

        modelo2()
        verificar2()
    End Sub

    ''' <summary>
    ''' Bottom-right corner, the last button: only Button16 above and Button19 to the left exist.
    ''' </summary>
    Private Sub Button20_Click_1(sender As Object, e As EventArgs) Handles Button20.Click
        confere2(Button20, Button16)
        confere2(Button20, Button19)

        modelo2()
        verificar2()
    End Sub

    ''' <summary>
    ''' Runs misturar2 then modelo2 once before any button can be clicked.
    ''' </summary>
    Private Sub Form3_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load
        misturar2()
        modelo2()

    End Sub
End Class
