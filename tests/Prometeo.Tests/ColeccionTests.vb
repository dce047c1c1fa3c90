''' <summary>Adding entries through the main window's add path, and editing one from its card.</summary>
Public Class ColeccionTests

    Private Shared Function Ficha(ByVal generos As String) As Action(Of configGame)
        Return Sub(c)
                   c.tGENEROS.Text = generos
                   c.aceptar()
               End Sub
    End Function

    ''' <summary>Runs main.addJuegoPrograma("juego") with the given answers and returns games.ini.</summary>
    Private Shared Function Anadir(ByVal d As Dialogos, ByVal m As main) As String
        d.Responder(Of myMsgBox)(Sub(b) b.btn1.PerformClick()) ' sin carátula: continuar
        d.Responder(Of newGames)(Sub(n) n.btnAceptar.PerformClick())
        m.addJuegoPrograma("juego")
        Assert.Empty(d.Inesperados)
        Return File.ReadAllText(Sistema.f_juegos)
    End Function

    <Fact>
    Public Sub UnEnlaceDeSteamEntraEnLaColeccion()
        BorrarDatos()
        Sistema.fileDATOS = Sistema.f_juegos
        Using d As New Dialogos, m As New main
            m.generarCaratulaND()
            d.Responder(Of tipoJuego)(Sub(t) t.seleccionarEnlaceSteam())
            d.Responder(Of newSteamLink)(Sub(s)
                                             s.tID.Text = "440"
                                             s.btnAceptar.PerformClick()
                                         End Sub)
            Dim ejecutable As String = ""
            d.Responder(Of configGame)(Sub(c)
                                           ejecutable = c.tFILE.Text
                                           c.tNOMBRE.Text = "Team Fortress"
                                           Ficha("ACCIÓN")(c)
                                       End Sub)
            Dim juegos As String = Anadir(d, m)
            Assert.Equal("steam://rungameid/440", ejecutable)
            Assert.Contains("·steam://rungameid/440·", juegos)
            Assert.Equal(1, m.VisorLista.Controls.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UnEnlaceDeSteamSinIdentificadorNoSeAcepta()
        Using d As New Dialogos, s As New newSteamLink
            d.Responder(Of myMsgBox)(Sub(b) b.DialogResult = DialogResult.OK)
            s.Show()
            s.btnAceptar.PerformClick()
            d.Esperar(3)
            Assert.Empty(d.Inesperados)
            Assert.Equal(DialogResult.None, s.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub DeLaBibliotecaDeSteamSeAnadeElJuegoElegido()
        BorrarDatos()
        Dim steam As String = Path.Combine(Path.GetTempPath(), "steam-prueba")
        Juego(steam & "/SteamApps/Common/Alfa/bin/alfa.exe", "/dev/null")
        Dim beta As String = Juego(steam & "/SteamApps/Common/Half-Life 2/hl2.exe", "/dev/null")
        Juego(steam & "/steam.exe", "/dev/null")
        Sistema.f_steam = steam & "/steam.exe"
        Sistema.fileDATOS = Sistema.f_juegos
        Using d As New Dialogos, m As New main
            m.generarCaratulaND()
            d.Responder(Of tipoJuego)(Sub(t) t.seleccionarJuegoSteam())
            d.Responder(Of buscadorJuegosSteam)(Sub(b)
                                                    b.lista_juegos.SelectedItem = "Alfa"
                                                    b.lista_juegos.SelectedItem = "Half-life 2"
                                                    b.btnAceptar.PerformClick()
                                                End Sub)
            d.Responder(Of configGame)(Ficha("ROL"))
            Dim juegos As String = Anadir(d, m)
            Assert.Contains("·" & beta & "·", juegos)
        End Using
    End Sub

    <Fact>
    Public Sub LaColeccionSeVeConSusCaratulasEnListaYEnParrilla()
        BorrarDatos()
        Imagen(Sistema.d_caratulas & "caratulas\abc123.png")
        ' A short line after an entry ends the reading but leaves the entry shown.
        File.WriteAllText(Sistema.f_juegos, "Portal·/juegos/portal.exe·caratulas\abc123·ACCIÓN" & vbCrLf & vbCrLf)
        Sistema.fileDATOS = Sistema.f_juegos
        Using m As New main
            m.modoJuegos.Checked = True
            m.modoLista.Checked = True
            m.cargarJuegosProgramas()
            Dim entrada As elemLista = m.VisorLista.Controls.OfType(Of elemLista).Single()
            Dim fin As Date = Now.AddSeconds(5)
            Do While entrada.img.Image.Width <> 4 AndAlso Now < fin
                Application.DoEvents()
            Loop
            Assert.Equal(4, entrada.img.Image.Width)

            m.modoLista.Checked = False
            m.modoParrilla.Checked = True
            m.cargarJuegosProgramas()
            Assert.Equal(1, m.VisorParrilla.Controls.Count)
        End Using
    End Sub

    <Fact>
    Public Sub LaGaleriaExportadaMuestraLasCaratulas()
        BorrarDatos()
        Imagen(Sistema.d_caratulas & "caratulas\a.png")
        File.WriteAllText(Sistema.f_juegos, "Alfa·/juegos/alfa.exe·caratulas\a·ROL" & vbCrLf)
        Sistema.fileDATOS = Sistema.f_juegos
        Dim galeria As Drawing.Bitmap = Nothing
        Using d As New Dialogos, m As New main
            m.modoJuegos.Checked = True
            m.modoParrilla.Checked = True
            m.cargarJuegosProgramas()
            Dim caratula As Drawing.Rectangle = m.VisorParrilla.Controls(0).Bounds
            d.Responder(Of capturas)(Sub(c)
                                         galeria = New Drawing.Bitmap(c.preview.Image)
                                         c.DialogResult = DialogResult.Cancel
                                     End Sub)
            m.GuardarGaleria(False)
            Assert.Empty(d.Inesperados)
            Dim centro As Drawing.Color = galeria.GetPixel(caratula.X + caratula.Width \ 2, caratula.Y + caratula.Height \ 2)
            Assert.NotEqual(galeria.GetPixel(galeria.Width - 2, galeria.Height - 2).ToArgb(), centro.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub ElFiltroDeGeneroMuestraYBuscaSoloSusEntradas()
        BorrarDatos()
        Imagen(Sistema.d_caratulas & "caratulas\a.png")
        Imagen(Sistema.d_caratulas & "caratulas\b.png")
        File.WriteAllText(Sistema.f_juegos, "Alfa·/juegos/alfa.exe·caratulas\a·ROL" & vbCrLf & "Beta·/juegos/beta.exe·caratulas\b·ACCIÓN" & vbCrLf)
        Sistema.fileDATOS = Sistema.f_juegos
        Using m As New main
            m.modoJuegos.Checked = True
            m.modoLista.Checked = True
            m.cargarJuegosProgramas()
            m.lista_generos1.SelectedItem = "ROL"
            Assert.Equal(1, m.VisorLista.Controls.Count)
            Assert.Equal({"ALFA"}, m.busqueda.Items.Cast(Of String).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub BorrarEntradasEnBloqueLasQuitaDeLaColeccion()
        BorrarDatos()
        File.WriteAllText(Sistema.f_juegos, "Alfa·/juegos/alfa.exe·caratulas\a·ROL" & vbCrLf & "Beta·/juegos/beta.exe·caratulas\b·ROL" & vbCrLf)
        Using d As New Dialogos, m As New main
            d.Responder(Of delPanel)(Sub(p)
                                         p.lista_elems.SetItemChecked(0, True)
                                         p.lista_elems.SetItemChecked(1, True)
                                         p.btnAceptar.PerformClick()
                                     End Sub)
            d.Responder(Of myMsgBox)(Sub(b) b.DialogResult = DialogResult.OK)
            d.Responder(Of ningunjuego)(Sub(n) n.DialogResult = DialogResult.OK)
            m.borrarTodo("games")
            Assert.Empty(d.Inesperados)
        End Using
        Assert.Equal("", File.ReadAllText(Sistema.f_juegos))
    End Sub

    <Fact>
    Public Sub LaFichaAbreConSuCaratulaYLanzaSinParametroNulo()
        BorrarDatos()
        Dim log As String = Path.GetTempFileName()
        Dim exe As String = Juego(Path.Combine(Path.GetTempPath(), "juegos-prueba/Portal/portal.exe"), log)
        Imagen(Sistema.d_caratulas & "caratulas\abc123.png")
        File.WriteAllText(Sistema.f_juegos, "Portal·" & exe & "·caratulas\abc123·ACCIÓN" & vbCrLf)
        Sistema.SET_PARAMETROS("Portal", "NULL")
        Sistema.fileDATOS = Sistema.f_juegos
        Dim poster As Drawing.Image = Nothing
        Using d As New Dialogos, m As New main
            m.modoJuegos.Checked = True
            d.Responder(Of viewGame)(Sub(v)
                                         poster = v.poster.Image
                                         v.launcher1.Checked = True
                                         v.accionPlay()
                                     End Sub)
            Sistema.SOLICITUD_FICHA = exe
            m.tcontrol.Enabled = True
            d.Esperar()
            m.tcontrol.Enabled = False
            Assert.Empty(d.Inesperados)
        End Using
        Assert.NotNull(poster)
        Assert.Equal("[]", Registro(log))
    End Sub

    <Fact>
    Public Sub UnEnlaceDeSteamSeLanzaConElProgramaDelSistema()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "xdg-prueba")
        Dim log As String = Path.Combine(carpeta, "log")
        Juego(carpeta & "/xdg-open", log)
        File.WriteAllText(log, "")
        Environment.SetEnvironmentVariable("PATH", carpeta & ":" & Environment.GetEnvironmentVariable("PATH"))
        Using d As New Dialogos, v As New viewGame
            v.FILE_TO_PLAY = "steam://rungameid/440"
            v.accionPlay()
            Assert.Empty(d.Inesperados)
            Assert.Equal(DialogResult.OK, v.DialogResult)
        End Using
        Assert.Equal("[steam://rungameid/440]", Registro(log))
    End Sub

    <Fact>
    Public Sub EditarUnaEntradaConservaSusParametros()
        BorrarDatos()
        Dim exe As String = Juego(Path.Combine(Path.GetTempPath(), "juegos-prueba/Portal/portal.exe"), "/dev/null")
        File.WriteAllText(Sistema.f_juegos, "Portal·" & exe & "·caratulas\abc123·ACCIÓN" & vbCrLf)
        Sistema.SET_PARAMETROS("Portal", "-Fullscreen -width=800")
        Sistema.fileDATOS = Sistema.f_juegos
        Using d As New Dialogos, m As New main
            d.Responder(Of configGame)(Sub(c) c.aceptar())
            Sistema.SOLICITUD_CONFIGURAR = exe
            m.tcontrol.Enabled = True
            d.Esperar()
            m.tcontrol.Enabled = False
            Assert.Empty(d.Inesperados)
        End Using
        Assert.Equal("-Fullscreen -width=800", Sistema.GET_PARAMETROS("Portal"))
    End Sub

    <Fact>
    Public Sub EditarUnaEntradaTraeSusGenerosYConservaSuCaratula()
        BorrarDatos()
        File.WriteAllText(Sistema.f_juegos, "Portal·/juegos/portal.exe·caratulas\abc123·ACCIÓN" & vbCrLf)
        Sistema.fileDATOS = Sistema.f_juegos
        Using c As New configGame
            c.cargarFicha("/juegos/otro.exe", "portal")
            Assert.Equal("ACCIÓN", c.tGENEROS.Text)
            Sistema.actualizarFICHA("Portal", "/juegos/portal.exe", "/juegos/Portal.exe", Sistema.d_caratulas & "caratulas\abc123.png", c.tGENEROS.Text, False)
        End Using
        Assert.Equal("Portal·/juegos/Portal.exe·caratulas\abc123·ACCIÓN", File.ReadAllLines(Sistema.f_juegos).Single().TrimStart(ChrW(&HFEFF)))
    End Sub

End Class
