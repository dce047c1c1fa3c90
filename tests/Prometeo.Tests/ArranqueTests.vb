<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Start and licence: the splash's licence text, the refused licence and the unregistered limit.</summary>
Public Class ArranqueTests

    <Fact>
    Public Sub LaLicenciaSeConstruyeConSusRecursos()
        Using l As New licencia
            Assert.Contains("LICENCIA", l.lic.Text)
            Assert.NotNull(l.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub ElProgramaQuedaSinRegistrarYMuestraSuCodigo()
        Dim candidata As String = Path.Combine(Path.GetTempPath(), "prueba.prLicense")
        File.WriteAllText(candidata, "no es una licencia")
        Assert.False(Activacion.evaluarLicencia(""))
        Assert.False(Activacion.evaluarLicencia(candidata))
        Assert.False(Activacion.getEstadoLicencia())
        Using c As New codigoPreActivacion
            c.Show()
            Assert.Matches("^[0-9A-F]{4}(-[0-9A-F]{4}){3}$", c.codigo.Text)
            Assert.Equal(Activacion.getCodigoPreactivacion(), c.codigo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OcultarLaVentanaNoRepiteElArranque()
        BorrarDatos()
        Using d As New Dialogos, m As New main
            d.Responder(Of avisoLic)(Sub(a) a.volver())
            d.Responder(Of ningunjuego)(Sub(n) n.DialogResult = DialogResult.OK)
            m.Show()
            d.Esperar()
            m.ocultar()
            Dim fin As Date = Now.AddSeconds(2)
            Do While Now < fin
                Application.DoEvents()
            Loop
            Assert.Empty(d.Inesperados)
            Assert.False(m.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SinRegistrarNoSeAnadenMasDeCincoElementos()
        Sistema.fileDATOS = Sistema.f_juegos
        Using m As New main
            m.modoJuegos.Checked = True
            m.modoLista.Checked = True
            For i As Integer = 1 To 4
                m.VisorLista.Controls.Add(New Panel)
            Next
            Assert.False(m.LimiteAlcanzado(False))
            m.VisorLista.Controls.Add(New Panel)
            Assert.True(m.LimiteAlcanzado(False))
            m.modoLista.Checked = False
            m.modoParrilla.Checked = True
            For i As Integer = 1 To 5
                m.VisorParrilla.Controls.Add(New PictureBox)
            Next
            Assert.True(m.LimiteAlcanzado(False))
        End Using
    End Sub

End Class
