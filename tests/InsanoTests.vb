''' <summary>
''' The 6×9 board: Form5 with Module4.
''' </summary>
Public Class InsanoTests

    <Fact>
    Sub Insano_SoOVizinhoDoBrancoSeMove()
        ' 54 tiles in 6 columns: Button48 (54 - 6) is the tile above the blank Button54.
        Rodar(Sub() ConfereMovimento(MyProject.Forms.Form5, 54, 6))
    End Sub

    <Fact>
    Sub Insano_VitoriaTrava_EMisturarLibera()
        Rodar(Sub()
                  ConfereVitoria(MyProject.Forms.Form5, 54, "Insano")
                  ConfereMisturar(MyProject.Forms.Form5, 54)
              End Sub)
    End Sub
End Class
