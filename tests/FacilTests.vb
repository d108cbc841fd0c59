''' <summary>
''' The 3×3 board: Form1 with Module1.
''' </summary>
Public Class FacilTests

    <Fact>
    Sub Facil_SoOVizinhoDoBrancoSeMove()
        ' Nine tiles in 3 columns: Button6 sits above the blank Button9, and Button1 is never
        ' beside the blank after a deal.
        Rodar(Sub() ConfereMovimento(MyProject.Forms.Form1, 9, 3))
    End Sub

    <Fact>
    Sub Facil_VitoriaTrava_EMisturarLibera()
        Rodar(Sub()
                  ConfereVitoria(MyProject.Forms.Form1, 9, "Fácil")
                  ConfereMisturar(MyProject.Forms.Form1, 9)
              End Sub)
    End Sub
End Class
