''' <summary>The free-games window: its list from the server, laid out, and the enlarged view.</summary>
Public Class FreeGamesTests

    <Fact>
    Public Sub LosJuegosGratuitosSeColocanYUnClicLosAmplia()
        Dim imagen As String = Entorno.Imagen(Path.Combine(Path.GetTempPath(), "gratis/imagen.png"))
        Dim lista As String = Path.Combine(Path.GetTempPath(), "gratis/freeGames.ini")
        Dim registro As String = imagen & vbCrLf & imagen & vbCrLf & "{0}" & vbCrLf & "Descripción de {0}" & vbCrLf & "-----" & vbCrLf
        File.WriteAllText(lista, String.Format(registro, "Open Arena") & String.Format(registro, "SuperTux"))
        Using d As New Dialogos, f As New freeGames
            f.cargarJuegos(lista)
            Dim miniaturas As List(Of PictureBox) = f.VisorParrilla.Controls.OfType(Of PictureBox).ToList()
            Assert.Equal(2, miniaturas.Count)
            Assert.NotEqual(miniaturas(0).Location, miniaturas(1).Location)
            Assert.Equal(TAMAÑO_GLOBAL, miniaturas(0).Width)

            Dim ampliada As Drawing.Image = Nothing
            d.Responder(Of galeria)(Sub(g)
                                        ampliada = g.imagenCargada.Image
                                        g.cerrar()
                                    End Sub)
            Clic(miniaturas(0), 5, 5)
            Assert.Empty(d.Inesperados)
            Assert.NotNull(ampliada)
        End Using
    End Sub

End Class
