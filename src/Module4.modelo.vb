Partial Module Module4

    ''' <summary>
    ''' Moves the label of b1 into b2 only when b2 is the blank. It is the same rule as confere2 on
    ''' the medium board, so it hands on to it. Only Text changes; the pictures follow in modelo4.
    ''' </summary>
    Sub Confere4(ByRef b1 As Button, ByRef b2 As Button)
        confere2(b1, b2)
    End Sub

    ''' <summary>
    ''' Gives each of Form5's 54 tiles the picture of its current label, so the picture travels
    ''' with the number and not with the cell. Tile "n" gets resource _n_0 and the blank gets _54_0.
    ''' </summary>
    Sub modelo4()
        For i As Integer = 1 To 54
            Dim botao As Button = Form5.Controls("Button" & i)
            botao.BackgroundImage = My.Resources.ResourceManager.GetObject("_" & If(botao.Text = "", "54", botao.Text) & "_0")
        Next
    End Sub
End Module
