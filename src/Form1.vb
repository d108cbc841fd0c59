''' <summary>
''' Board of Button1 to Button9 in three columns and three rows, numbered left to right and top to
''' bottom. Button9 starts with no text.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Form2 is shown before this form closes.
    ''' </summary>
    Private Sub MenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem.Click
        Form2.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' These are the same two calls, in the same order, as in the Load handler.
    ''' </summary>
    Private Sub MisturarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MisturarToolStripMenuItem.Click
        misturar()
        modelo()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each tile handler passes the clicked button with every button directly above, below, left or
    ''' right of it. Corners list two, edge tiles three and the centre four. Button n sits at row
    ''' (n-1)\3 and column (n-1) Mod 3.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        confere(Button1, Button2)
        confere(Button1, Button4)

        modelo()
        verificar()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        confere(Button2, Button1)
        confere(Button2, Button3)
        confere(Button2, Button5)

        modelo()
        verificar()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        confere(Button3, Button2)
        confere(Button3, Button6)

        modelo()
        verificar()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        confere(Button4, Button1)
        confere(Button4, Button5)
        confere(Button4, Button7)

        modelo()
        verificar()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        confere(Button5, Button2)
        confere(Button5, Button4)
        confere(Button5, Button6)
        confere(Button5, Button8)

        modelo()
        verificar()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        confere(Button6, Button3)
        confere(Button6, Button5)
        confere(Button6, Button9)

        modelo()
        verificar()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        confere(Button7, Button4)
        confere(Button7, Button8)

        modelo()
        verificar()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        confere(Button8, Button5)
        confere(Button8, Button7)
        confere(Button8, Button9)

        modelo()
        verificar()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        confere(Button9, Button6)
        confere(Button9, Button8)

        modelo()
        verificar()
    End Sub

    ''' <summary>
    ''' misturar runs before modelo here and in the Misturar handler.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        misturar()
        modelo()
    End Sub
End Class
