''' <summary>The statistics window's pie chart, and the shell shortcuts of the advanced options.</summary>
Public Class EstadisticasTests

    <Fact>
    Public Sub UnClicEnUnaPorcionPideLaFichaDeSuJuego()
        Sistema.SOLICITUD_FICHA = ""
        Using g As New estadisticas
            g.inicializar_piechart()
            g.Show()
            g.TIPOGRAFICO.SelectedIndex = 1
            g.addRegion("Portal", 3600, "01h", "/juegos/portal.exe", "", "ACCIÓN", False)
            g.addRegion("Doom", 1800, "30m", "/juegos/doom.exe", "", "ACCIÓN", False)
            Dim grafico As PhoenixGraphics.Windows.Forms.PieChart = g.PIECHART
            Assert.Equal(2, grafico.Items.Count)
            Assert.Equal(0.0F, grafico.Rotation)

            ' Just right of the pie's centre lies the start of the first slice.
            Dim centro As New Drawing.Point(grafico.ClientSize.Width \ 2, CInt((grafico.ClientSize.Height - grafico.Thickness * Math.Cos(grafico.Inclination)) / 2))
            Clic(grafico, centro.X + 10, centro.Y + 2)
            Assert.Equal("/juegos/portal.exe", Sistema.SOLICITUD_FICHA)
        End Using
        Sistema.SOLICITUD_FICHA = ""
    End Sub

    <Fact>
    Public Sub UnAccesoDirectoSeCreaYSeBorra()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "accesos-prueba")
        Directory.CreateDirectory(carpeta)
        Dim acceso As String = Path.Combine(carpeta, "Prometeo.lnk")
        File.Delete(acceso)
        ShellLinks.LINK.Update(carpeta, "/programas/Prometeo.exe", "Prometeo", True, "-win")
        Assert.True(ShellLinks.LINK.Exists(carpeta, "Prometeo"))
        Assert.Equal({"/programas/Prometeo.exe", "-win"}, File.ReadAllLines(acceso))
        ShellLinks.LINK.Update(carpeta, "/programas/Prometeo.exe", "Prometeo", False, "")
        Assert.False(File.Exists(acceso))
    End Sub

    <Fact>
    Public Sub LosAccesosDirectosSeVerificanAunqueFalteUnaCarpeta()
        Assert.Equal("", Environment.GetFolderPath(Environment.SpecialFolder.Startup))
        Assert.True(Sistema.shortcuts_Verificar(False, False, False))
        ShellLinks.LINK.Update(Environment.SpecialFolder.Startup, "/programas/Prometeo.exe", "Prometeo", True, "-win")
    End Sub

End Class
