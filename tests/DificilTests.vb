''' <summary>
''' The 5×6 board with its clock: Form4 with Module3.
''' </summary>
Public Class DificilTests

    <Fact>
    Sub Dificil_SoOVizinhoDoBrancoSeMove()
        ' With 30 tiles in 5 columns, Button25 is the tile above the blank Button30, the one
        ' ConfereMovimento slides down.
        Rodar(Sub() ConfereMovimento(MyProject.Forms.Form4, 30, 5))
    End Sub

    <Fact>
    Sub Dificil_RelogioContaOsSegundos()
        ' The loop pumps messages with DoEvents so Timer1 can tick on this thread. It waits at
        ' most five seconds for the label to leave 0 and expects the first change to be to 1.
        Rodar(Sub()
                  Dim tabuleiro = MyProject.Forms.Form4
                  tabuleiro.Show()
                  Assert.Equal("Tempo = 0", tabuleiro.Label1.Text)
                  Dim limite = Date.Now.AddSeconds(5)
                  Do While tabuleiro.Label1.Text = "Tempo = 0" AndAlso Date.Now < limite
                      Application.DoEvents()
                      Threading.Thread.Sleep(20)
                  Loop
                  Assert.Equal("Tempo = 1", tabuleiro.Label1.Text)
              End Sub)
    End Sub

    <Fact>
    Sub Dificil_VitoriaParaORelogio_EMisturarRecomeca()
        Rodar(Sub()
                  Dim tabuleiro = MyProject.Forms.Form4
                  tabuleiro.Show()
                  ' A non-zero time is written first so that the reset to 0 after Misturar can be
                  ' seen.
                  tabuleiro.Label1.Text = "Tempo = 7"
                  ConfereVitoria(tabuleiro, 30, "Díficil")
                  ' A win stops the clock.
                  Assert.False(tabuleiro.Timer1.Enabled)
                  ConfereMisturar(tabuleiro, 30)
                  Assert.Equal("Tempo = 0", tabuleiro.Label1.Text)
                  Assert.True(tabuleiro.Timer1.Enabled)
              End Sub)
    End Sub
End Class
