''' <summary>
''' The program's start and its menu, Form2.
''' </summary>
Public Class InicioTests

    <Fact>
    Sub Inicio_AbreOMenu()
        ' Application.Run starts the program as its startup would and blocks until every form has
        ' closed. The timer runs on this same thread, checks after 200 ms that only the visible
        ' menu is open, then closes everything so Run returns.
        Rodar(Sub()
                  Dim menuAberto As Boolean
                  Dim relogio As New Timer With {.Interval = 200}
                  AddHandler relogio.Tick, Sub()
                                               relogio.Stop()
                                               Dim abertas = Application.OpenForms.Cast(Of Form)().ToList()
                                               menuAberto = abertas.Count = 1 AndAlso TypeOf abertas(0) Is Form2 AndAlso abertas(0).Visible
                                               abertas.ForEach(Sub(aberta) aberta.Close())
                                           End Sub
                  relogio.Start()
                  MyProject.Application.Run(New String() {})
                  Assert.True(menuAberto)
              End Sub)
    End Sub

    <Fact>
    Sub Menu_AbreCadaNivel_EOMenuDoTabuleiroVolta()
        Rodar(Sub()
                  ' Each entry holds a menu caption, the board type it opens and that board's tile
                  ' count.
                  For Each nivel In {("Fácil", GetType(Form1), 9), ("Média", GetType(Form3), 20), ("Difícil", GetType(Form4), 30), ("Insano", GetType(Form5), 54)}
                      Dim menu = MyProject.Forms.Form2
                      menu.Show()
                      menu.Controls.OfType(Of Button)().Single(Function(b) b.Text = nivel.Item1).PerformClick()
                      ' Choosing a level disposes the menu and leaves the board as the only open
                      ' form.
                      Assert.True(menu.IsDisposed)
                      Dim tabuleiro = Application.OpenForms.Cast(Of Form)().Single()
                      Assert.IsType(nivel.Item2, tabuleiro)
                      ConfereDistribuido(tabuleiro, nivel.Item3)

                      ' Items(0) is the board's Menu item. The other tests use Items(1) for
                      ' Misturar and Items(2) for Sair.
                      tabuleiro.MainMenuStrip.Items(0).PerformClick()
                      Assert.True(tabuleiro.IsDisposed)
                      Assert.True(MyProject.Forms.Form2.Visible)
                      ' The menu that the board opened is closed, so the next level starts from a
                      ' new Form2.
                      MyProject.Forms.Form2.Close()
                  Next
              End Sub)
    End Sub

    <Fact>
    Sub Sair_FechaOTabuleiro_EOMenu()
        Rodar(Sub()
                  MyProject.Forms.Form5.Show()
                  MyProject.Forms.Form5.MainMenuStrip.Items(2).PerformClick()
                  ' Sair on a board opens nothing else, so no form remains.
                  Assert.Empty(Application.OpenForms)

                  MyProject.Forms.Form2.Show()
                  MyProject.Forms.Form2.Button5.PerformClick()
                  Assert.Empty(Application.OpenForms)
              End Sub)
    End Sub
End Class
