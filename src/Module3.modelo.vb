Partial Module Module3

    ''' <summary>
    ''' Gives each of Form4's thirty tiles the picture of its current label, so the picture travels
    ''' with the number and not with the cell. Tile "n" gets resource _n_ and the blank gets _30_.
    ''' </summary>
    Public Sub modelo3()
        For i As Integer = 1 To 30
            Dim botao As Button = Form4.Controls("Button" & i)
            botao.BackgroundImage = My.Resources.ResourceManager.GetObject("_" & If(botao.Text = "", "30", botao.Text) & "_")
        Next
    End Sub
End Module
