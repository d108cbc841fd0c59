<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a thread of its own for each test, the tiles of a board by number, and
''' the closing of the message box that a win shows.
''' </summary>
Module Tela

    ''' <summary>
    ''' Runs the body on a new thread and closes what it left open. The program's default form
    ''' instances are kept per thread, so each test starts with new boards.
    ''' </summary>
    Sub Rodar(corpo As Action)
        Dim falha As Exception = Nothing
        Dim linha As New Threading.Thread(
            Sub()
                Try
                    corpo()
                Catch ex As Exception
                    falha = ex
                Finally
                    For Each aberta In Application.OpenForms.Cast(Of Form)().ToList()
                        aberta.Dispose()
                    Next
                End Try
            End Sub)
        linha.SetApartmentState(Threading.ApartmentState.STA)
        linha.Start()
        linha.Join()
        If falha IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(falha).Throw()
    End Sub

    Function Botao(tabuleiro As Form, n As Integer) As Button
        Return tabuleiro.Controls("Button" & n)
    End Function

    Function Textos(tabuleiro As Form, total As Integer) As String()
        Return Enumerable.Range(1, total).Select(Function(n) Botao(tabuleiro, n).Text).ToArray()
    End Function

    ''' <summary>
    ''' "1" to total - 1 in order and the blank last: the layout every win check wants.
    ''' </summary>
    Function Resolvido(total As Integer) As String()
        Return Enumerable.Range(1, total - 1).Select(Function(n) n.ToString()).Concat({""}).ToArray()
    End Function

    Sub Dispor(tabuleiro As Form, textos As String())
        For n = 1 To textos.Length
            Botao(tabuleiro, n).Text = textos(n - 1)
        Next
    End Sub

    ''' <summary>
    ''' A board as a deal leaves it: every tile enabled, 1 to total - 1 once each and the last tile
    ''' blank, in an even order, the only kind that slides back to the solved board.
    ''' </summary>
    Sub ConfereDistribuido(tabuleiro As Form, total As Integer)
        Dim atuais = Textos(tabuleiro, total)
        Assert.Equal(Resolvido(total).Take(total - 1).OrderBy(Function(t) t), atuais.Take(total - 1).OrderBy(Function(t) t))
        Assert.Equal("", atuais(total - 1))
        Dim inversoes = Enumerable.Range(0, total - 1).Sum(Function(i) Enumerable.Range(i + 1, total - 2 - i).Count(Function(j) CInt(atuais(i)) > CInt(atuais(j))))
        Assert.Equal(0, inversoes Mod 2)
        Assert.All(Enumerable.Range(1, total), Sub(n) Assert.True(Botao(tabuleiro, n).Enabled))
    End Sub

    ''' <summary>
    ''' From a fresh deal: a tile with no blank beside it stays put, the tile above the blank moves
    ''' into it, and every tile is painted again after the click.
    ''' </summary>
    Sub ConfereMovimento(tabuleiro As Form, total As Integer, colunas As Integer)
        tabuleiro.Show()
        Dim antes = Textos(tabuleiro, total)
        Botao(tabuleiro, 1).PerformClick()
        Assert.Equal(antes, Textos(tabuleiro, total))

        For n = 1 To total
            Botao(tabuleiro, n).BackgroundImage = Nothing
        Next
        Botao(tabuleiro, total - colunas).PerformClick()
        Assert.Equal(antes(total - colunas - 1), Botao(tabuleiro, total).Text)
        Assert.Equal("", Botao(tabuleiro, total - colunas).Text)
        Assert.All(Enumerable.Range(1, total), Sub(n) Assert.NotNull(Botao(tabuleiro, n).BackgroundImage))
    End Sub

    ''' <summary>
    ''' The last tile moves left into the blank and solves the board: the win message comes with the
    ''' board's caption and every tile is locked.
    ''' </summary>
    Sub ConfereVitoria(tabuleiro As Form, total As Integer, dificuldade As String)
        tabuleiro.Show()
        Dim quase = Resolvido(total)
        quase(total - 2) = ""
        quase(total - 1) = (total - 1).ToString()
        Dispor(tabuleiro, quase)
        Dim caixa As New Mensagem()
        Botao(tabuleiro, total).PerformClick()
        Assert.Equal("Parabéns, você ganhou!", caixa.Texto)
        Assert.Equal("Dificuldade: " & dificuldade, caixa.Titulo)
        Assert.Equal(Resolvido(total), Textos(tabuleiro, total))
        Assert.All(Enumerable.Range(1, total), Sub(n) Assert.False(Botao(tabuleiro, n).Enabled))
    End Sub

    ''' <summary>
    ''' Misturar deals the board again and unlocks it, twenty times over so that an odd deal would
    ''' show.
    ''' </summary>
    Sub ConfereMisturar(tabuleiro As Form, total As Integer)
        For vez = 1 To 20
            tabuleiro.MainMenuStrip.Items(1).PerformClick()
            ConfereDistribuido(tabuleiro, total)
        Next
    End Sub

    ''' <summary>
    ''' Closes the next message box that the program shows, from a timer on the test's own thread,
    ''' and keeps its caption and text.
    ''' </summary>
    Class Mensagem
        Public Titulo As String
        Public Texto As String
        Private WithEvents Relogio As New Timer With {.Interval = 50, .Enabled = True}

        Private Sub Relogio_Tick(sender As Object, e As EventArgs) Handles Relogio.Tick
            Dim caixa = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
            If caixa Is Nothing Then Return
            Relogio.Stop()
            Titulo = caixa.Text
            Texto = caixa.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(caixa)
            caixa.Close()
        End Sub
    End Class
End Module
