''' <summary>
''' The 4×5 board: Form3 with Module2, whose clicks count down from 250.
''' </summary>
Public Class MediaTests

    <Fact>
    Sub Media_MoveParaOBranco_ECadaCliqueDescontaUm()
        Rodar(Sub()
                  Dim tabuleiro = MyProject.Forms.Form3
                  ConfereMovimento(tabuleiro, 20, 4)
                  ' The count starts at 250, and both clicks in ConfereMovimento count, including
                  ' the one that moves nothing, so 250 - 2 = 248.
                  Assert.Equal("Cliques = 248", tabuleiro.Label1.Text)
              End Sub)
    End Sub

    <Fact>
    Sub Media_NoUltimoClique_Remistura()
        Rodar(Sub()
                  Dim tabuleiro = MyProject.Forms.Form3
                  tabuleiro.Show()
                  ' With one click left, the next click uses it up: the board is dealt again and
                  ' the count goes back to 250.
                  Module2.click = 1
                  tabuleiro.Button16.PerformClick()
                  Assert.Equal("Cliques = 250", tabuleiro.Label1.Text)
                  Assert.Equal(250, Module2.click)
                  ConfereDistribuido(tabuleiro, 20)
                  ConfereMisturar(tabuleiro, 20)
              End Sub)
    End Sub

    <Fact>
    Sub Media_VitoriaNoUltimoClique_MantemAContagem()
        Rodar(Sub()
                  Dim tabuleiro = MyProject.Forms.Form3
                  tabuleiro.Show()
                  ' A winning last click leaves the count at 1, so the solved board is not dealt
                  ' again.
                  Module2.click = 1
                  ConfereVitoria(tabuleiro, 20, "Média")
                  Assert.Equal("Cliques = 1", tabuleiro.Label1.Text)
                  Assert.Equal(1, Module2.click)
              End Sub)
    End Sub
End Class
