''' <summary>
''' The menu: one button a board, and Sair. Each board is shown before this form closes, the same
''' order as the boards' Menu item, so one window stays open across the switch.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Fácil: the 3×3 board.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Média: the 4×5 board.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Difícil: the 5×6 board with its clock.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form4.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Insano: the 6×9 board.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form5.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sair closes only the menu; with no board open the program ends.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
