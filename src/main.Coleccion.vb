' Manages the catalogue part of the main window: adding a new game or program, switching between
' the games and programs catalogues, switching between list and grid views, and rebuilding the
' visible collection from the catalogue file. Every add or switch path ends in
' cargarJuegosProgramas, which reads the file named by the shared fileDATOS field. That field is
' derived from the modoJuegos/modoProgramas check state, so the check state is what decides which
' catalogue loads. Loading resolves a cover image for each entry, applies the genre filter and the
' licence limits, and fills the search and genre boxes. A small focus timer keeps keyboard focus
' on the active viewer.
Imports System.Threading
Imports Microsoft
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports IWshRuntimeLibrary

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry point for adding an element. "juego" first shows the game-kind chooser, and the kind
    ''' it returns picks a branch; any other value goes straight to the matching branch, so
    ''' "programa" opens the program form. Each branch that gets OK from its form refreshes the
    ''' window in the same order: mode, default cover, genre list, catalogue reload. Exceptions from
    ''' the dialogs are swallowed, so a failure just ends the add.
    ''' </summary>
    Public Sub addJuegoPrograma(ByVal TIPO_ELEMENTO As String)

        ocultarGlobales()

        TIPO_ELEMENTO = TIPO_ELEMENTO.ToLower '1 PALABRA

        ' A reached limit aborts before any dialog is shown.
        If LimiteAlcanzado(True) Then '### BLOQUEO VERSION
            Exit Sub

        Else

            If TIPO_ELEMENTO = "juego" Then
                fileDATOS = f_juegos

            Else
                fileDATOS = f_programas
            End If

            Try

                ' Programs skip the game-kind chooser entirely.
                If TIPO_ELEMENTO <> "juego" Then GoTo VAMOS_ZOOM

REINTENTO:
                Dim seleccion As New tipoJuego
                If seleccion.ShowDialog = Windows.Forms.DialogResult.OK Then

                    ' The chooser's value replaces the parameter and is compared case-sensitively
                    ' below, since only the original argument was lowered.
                    TIPO_ELEMENTO = seleccion.TIPO_JUEGO

                    If TIPO_ELEMENTO = "" Then
                        Exit Try
                    End If

                Else

                    'si cancela
                    Exit Try


                End If

VAMOS_ZOOM:

                ' The installed-games browser is offered only when the configured launcher path
                ' ends in steam.exe and its SteamApps\Common folder exists. Otherwise control
                ' jumps back to the chooser so the user can pick another kind.
                If TIPO_ELEMENTO = "steam" Then

                    Dim ext As String = Path.GetFileName(f_steam).ToLower
                    Dim steamPredeterminado As String = Path.GetDirectoryName(f_steam) & ("\SteamApps\Common\")

                    If ext = "steam.exe" And My.Computer.FileSystem.DirectoryExists(steamPredeterminado) = True Then

                        Dim buscador As New buscadorJuegosSteam

                        If buscador.ShowDialog = Windows.Forms.DialogResult.OK Then

                            If My.Computer.FileSystem.FileExists(buscador.RUTA_ELEMENTO) = True Then
                                Dim nuevoJuego As New newGames("juego")
                                ' Path and name are joined with "·", the same separator the
                                ' catalogue file uses between fields.
                                nuevoJuego.solicitarAddEjecutable = buscador.RUTA_ELEMENTO & "·" & buscador.NOMBRE_ELEMENTO

                                If nuevoJuego.ShowDialog = Windows.Forms.DialogResult.OK Then

                                    ' Any kind other than "programa" (here "steam") puts the
                                    ' window into games mode.
                                    cambiarSeleccionEspecial(TIPO_ELEMENTO)
                                    generarCaratulaND()
                                    cargarListaGeneros()
                                    cargarJuegosProgramas()

                                End If

                            Else

                                criticalError()

                            End If

                        End If

                    Else

                        GoTo REINTENTO

                    End If

                ElseIf TIPO_ELEMENTO = "enlace" Then

                    Dim enlaceSteam As New newSteamLink

                    If enlaceSteam.ShowDialog = Windows.Forms.DialogResult.OK Then

                        Dim nuevoJuego As New newGames("juego")
                        nuevoJuego.solicitarAddEjecutable = "steam://rungameid/" & enlaceSteam.tID.Text

                        If nuevoJuego.ShowDialog = Windows.Forms.DialogResult.OK Then

                            cambiarSeleccionEspecial(TIPO_ELEMENTO)
                            generarCaratulaND()
                            cargarListaGeneros()
                            cargarJuegosProgramas()

                        End If

                    End If



                ElseIf TIPO_ELEMENTO = "normal" Or TIPO_ELEMENTO = "juego" Then

                    Dim nuevoJuego As New newGames("juego")

                    If nuevoJuego.ShowDialog = Windows.Forms.DialogResult.OK Then

                        cambiarSeleccionEspecial(TIPO_ELEMENTO)
                        generarCaratulaND()
                        cargarListaGeneros()
                        cargarJuegosProgramas()

                    End If

                ElseIf TIPO_ELEMENTO = "programa" Then
                    Dim nuevoPrograma As New newGames("programa")

                    If nuevoPrograma.ShowDialog = Windows.Forms.DialogResult.OK Then

                        cambiarSeleccionEspecial(TIPO_ELEMENTO)
                        generarCaratulaND()
                        cargarListaGeneros()
                        cargarJuegosProgramas()

                    End If

                End If


            Catch ex As Exception

            End Try

        End If


    End Sub
    ''' <summary>
    ''' Only "programa" (in any case) selects programs mode; every other value, including "steam"
    ''' and "enlace", selects games mode. It sets only the check marks and toolbar images. fileDATOS
    ''' is left alone because cargarJuegosProgramas derives it from these check marks.
    ''' </summary>
    Public Sub cambiarSeleccionEspecial(ByVal TIPO_ELEMENTO As String) '1 PALABRA


        TIPO_ELEMENTO = TIPO_ELEMENTO.ToLower

        If TIPO_ELEMENTO = "programa" Then
            modoProgramas.Checked = True
            modoJuegos.Checked = False
            verGames.Image = iJ0.Image
            verPrograms.Image = iP1.Image
        Else
            modoProgramas.Checked = False
            modoJuegos.Checked = True
            verGames.Image = iJ1.Image
            verPrograms.Image = iP0.Image
        End If

    End Sub
    ''' <summary>
    ''' List and grid modes are exclusive check items. Each setter reloads, because the two viewers
    ''' are filled separately.
    ''' </summary>
    Public Sub btnVerLista()
        modoLista.Checked = True
        modoParrilla.Checked = False
        cargarJuegosProgramas()
    End Sub
    Public Sub btnVerParrilla()
        modoLista.Checked = False
        modoParrilla.Checked = True
        cargarJuegosProgramas()
    End Sub
    ''' <summary>
    ''' Sets games mode and its catalogue file, then reloads. cambiarAprogramas mirrors it for
    ''' programs, so the menu items and toolbar buttons share one path.
    ''' </summary>
    Public Sub cambiarAjuegos()
        modoJuegos.Checked = True
        modoProgramas.Checked = False
        verGames.Image = iJ1.Image
        verPrograms.Image = iP0.Image
        fileDATOS = f_juegos
        cargarJuegosProgramas()
    End Sub
    Public Sub cambiarAprogramas()
        modoJuegos.Checked = False
        modoProgramas.Checked = True
        verGames.Image = iJ0.Image
        verPrograms.Image = iP1.Image
        fileDATOS = f_programas
        cargarJuegosProgramas()
    End Sub
    Private Sub VerJuegosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles modoJuegos.Click
        cambiarAjuegos()
    End Sub
    Private Sub modoProgramas_Click(sender As Object, e As EventArgs) Handles modoProgramas.Click
        cambiarAprogramas()
    End Sub
    Private Sub verGames_Click(sender As Object, e As EventArgs) Handles verGames.Click
        cambiarAjuegos()
    End Sub
    Private Sub verPrograms_Click(sender As Object, e As EventArgs) Handles verPrograms.Click
        cambiarAprogramas()
    End Sub
    ''' <summary>
    ''' Opens the official site only when a network connection is detected; otherwise it shows a
    ''' translated error box.
    ''' </summary>
    Public Sub WebOficial()
        If conectado() Then
            abrirRuta("http://www.studio.example/")
        Else
            mybox(Msg.err, traducir("NO CONECTADO", False), traducir("Imposible acceder al servidor, no hay acceso a la red.", False))
        End If
    End Sub
    Public Sub AcercaDe()
        Dim acerca As New creditos
        acerca.ShowDialog()

    End Sub
    Private Sub WebOficialToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebOficialToolStripMenuItem.Click
        WebOficial()
    End Sub
    Private Sub AcercaDeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AcercaDeToolStripMenuItem.Click
        AcercaDe()
    End Sub
    Private Sub modoLista_Click(ByVal sender As Object, ByVal e As EventArgs) Handles modoLista.Click
        btnVerLista()
    End Sub
    Private Sub modoParrila_Click(ByVal sender As Object, ByVal e As EventArgs) Handles modoParrilla.Click
        btnVerParrilla()
    End Sub
    ''' <summary>
    ''' Rebuilds the visible collection from scratch. Mode controls are disabled while loading,
    ''' because Application.DoEvents lets clicks through and a second reload must not start
    ''' mid-loop. Entries are shown in alphabetical name order.
    ''' </summary>
    Public Sub cargarJuegosProgramas()
        EstadísticasToolStripMenuItem.Enabled = False
        FILTRO_GENERO = lista_generos1.Text.ToUpper
        Dim mostrarTodosElementos As Boolean = FILTRO_GENERO = "" Or FILTRO_GENERO = "*"
        Dim FILTRO_GENERO_MINI As String = FILTRO_GENERO.ToLower
        If mostrarTodosElementos Or FILTRO_GENERO_MINI = traducir("TODOS", False).ToLower Then FILTRO_GENERO = "*"

        Dim cuenta As Integer = 0

        lista_generos1.Items.Clear()
        busqueda.Items.Clear()
        verLista.Enabled = False
        verParrilla.Enabled = False
        modoJuegos.Enabled = False
        modoProgramas.Enabled = False
        modoLista.Enabled = False
        modoParrilla.Enabled = False
        lista_generos1.Enabled = False
        MostrarTodo.Enabled = False
        verGames.Enabled = False
        verPrograms.Enabled = False

        ' Hidden ListBoxes are used as helpers: prioridades sorts the names, and prioridades2
        ' records launch targets already shown. The four ArrayLists keep the file's fields in
        ' parallel at the same index.
        Dim prioridades As New ListBox
        Dim prioridades2 As New ListBox
        Dim tempListGames As New ArrayList
        Dim tempListImages As New ArrayList
        Dim tempListAksIMG As New ArrayList
        Dim tempListExtraFields As New ArrayList

        VisorParrilla.borrarPanel()
        VisorListaBorrar()

        panelCarga.Dock = DockStyle.Fill

        panelCarga.BringToFront()
        panelCarga.Visible = True
        VisorParrilla.Visible = False
        pVisorLista.Visible = False

        Dim listavacia As Boolean = False

        Application.DoEvents()
        Thread.Sleep(1)

        If modoParrilla.Checked = True Then
            VisorParrilla.Visible = True
            verLista.Image = ilist0.Image
            verParrilla.Image = igrid1.Image

        Else
            pVisorLista.Visible = True
            verLista.Image = ilist1.Image
            verParrilla.Image = igrid0.Image
        End If

        ' fileDATOS is recomputed from the check state here, overriding whatever a caller set.
        If modoJuegos.Checked Then
            fileDATOS = f_juegos
            verGames.Image = iJ1.Image
            verPrograms.Image = iP0.Image
        Else
            fileDATOS = f_programas
            verGames.Image = iJ0.Image
            verPrograms.Image = iP1.Image
        End If

        Try
            Using lineasFile As New StreamReader(fileDATOS, System.Text.Encoding.Default, True)

                Do Until lineasFile.EndOfStream

                    ' Each catalogue line holds four fields split on "·": name, launch target, a
                    ' "folder\name" cover key and comma-separated genres. A line with fewer fields
                    ' ends the reading, and the entries read before it are still shown.
                    Dim linea() As String = lineasFile.ReadLine.Split("·"c)
                    If linea.Length < 4 Then Exit Do

                    prioridades.Items.Add(linea(0))

                    tempListGames.Add(linea(0))
                    tempListImages.Add(linea(1))
                    tempListAksIMG.Add(linea(2))
                    tempListExtraFields.Add(linea(3))

                Loop

            End Using

            ' Setting Sorted sorts the collected names alphabetically; the loop then walks names
            ' in that order.
            prioridades.Sorted = True

            Dim matriz = 0
            Dim prioridadActual = 0
            While matriz < prioridades.Items.Count
                prioridadActual = 0
                Dim nombreJuegoVisor As String = ""
                Dim rutaCaratulaJuegoVisor As String = ""
                Dim rutaJuegoVisor As String = ""
                Dim genreGames As String = ""
                Dim nombreJuego As String = prioridades.Items.Item(matriz).ToString
                ' IndexOf returns the first line with that exact name. Duplicate names therefore
                ' resolve to the same line, and the second copy is dropped by the launch-target
                ' check.
                prioridadActual = tempListGames.IndexOf(nombreJuego)

                If prioridadActual <> -1 Then

                    nombreJuegoVisor = tempListGames.Item(prioridadActual).ToString
                    ' rutaCaratulaJuegoVisor holds the second field (launch target) and
                    ' rutaJuegoVisor the third (cover key), despite their names.
                    rutaCaratulaJuegoVisor = tempListImages.Item(prioridadActual).ToString
                    rutaJuegoVisor = tempListAksIMG.Item(prioridadActual).ToString
                    genreGames = tempListExtraFields.Item(prioridadActual).ToString
                    evaluarEstiloImagen(rutaJuegoVisor)

                    If nombreJuegoVisor.ToLower = nombreJuego.ToLower Then

                        ' A launch target already shown skips the entry, so two lines pointing at
                        ' the same target appear once.
                        If Not prioridades2.Items.Contains(rutaCaratulaJuegoVisor) Then
                            prioridades2.Items.Add(rutaCaratulaJuegoVisor)
                        Else
                            GoTo nextis
                        End If

                    Else

                        GoTo nextis

                    End If

                Else

                    GoTo nextis

                End If

                cambiarDirs()

                Dim CARATULA_BASE As String = ""

                Try
                    ' The cover key must be "folder\name": key "acc\doom" gives d_caratulas &
                    ' "acc\doom.png". If that file is missing, d_posibles & "doom.png" is copied
                    ' into place. A key without a backslash throws on index 1 and falls through to
                    ' no cover.
                    Dim listaCaratulaFinal() As String = rutaJuegoVisor.Split("\"c)
                    Dim carpetaCaratula = listaCaratulaFinal(0)
                    Dim nombreCaratulaFinal = listaCaratulaFinal(1)

                    Dim caratulaTeorica As String = d_caratulas & carpetaCaratula & "\" & nombreCaratulaFinal & ".png"
                    Dim caratulaPosibleCrear As String = d_posibles & nombreCaratulaFinal & ".png"

                    If My.Computer.FileSystem.FileExists(caratulaTeorica) = True Then
                        CARATULA_BASE = caratulaTeorica

                    ElseIf My.Computer.FileSystem.FileExists(caratulaPosibleCrear) = True Then
                        My.Computer.FileSystem.CopyFile(caratulaPosibleCrear, caratulaTeorica, True)
                        CARATULA_BASE = caratulaTeorica

                    Else
                        CARATULA_BASE = ""
                    End If

                Catch ex As Exception
                    CARATULA_BASE = ""
                End Try

                ' The shared placeholder cover nd.png is written from iPreviewND's image on first
                ' need, then used for any entry without its own cover.
                Dim directorio_teorico As String = d_caratulas & "nd.png"

                If Not My.Computer.FileSystem.FileExists(directorio_teorico) Then
                    Try
                        crearDirs()
                        iPreviewND.Image.Save(directorio_teorico.Replace("\", IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Png)
                    Catch ex_nd As Exception
                    End Try
                End If

                If Not My.Computer.FileSystem.FileExists(CARATULA_BASE) Then
                    If My.Computer.FileSystem.FileExists(directorio_teorico) Then
                        CARATULA_BASE = directorio_teorico
                    End If

                End If

                ' An entry is displayed, and its genres collected, only when some cover file
                ' exists.
                If My.Computer.FileSystem.FileExists(CARATULA_BASE) Then


                    ' Without a licence, once the active viewer reaches its maximum the rest of
                    ' the catalogue is skipped by jumping to the finishing steps. A reached
                    ' LimiteAlcanzado(False) does the same.
                    If getEstadoLicencia() = False Then

                        Dim whaterCheck As Boolean
                        If modoParrilla.Checked Then
                            whaterCheck = maximoAlcanzado(VisorParrilla)
                        Else
                            whaterCheck = maximoAlcanzado(VisorLista)
                        End If

                        If whaterCheck Then

                            GoTo final
                        End If

                    End If

                    If LimiteAlcanzado(False) Then
                        GoTo final
                    End If

                    If FILTRO_GENERO.ToLower = "*" Then

                        If modoParrilla.Checked Then

                            VisorParrilla.añadirImagen(CARATULA_BASE, rutaCaratulaJuegoVisor, nombreJuegoVisor, genreGames, 0, 0)

                            ' cuenta is refreshed from the viewer's control count after each add.
                            cuenta = VisorParrilla.Controls.Count
                        Else

                            añadirJuegoALista(nombreJuegoVisor, CARATULA_BASE, rutaCaratulaJuegoVisor, genreGames)
                            cuenta = VisorLista.Controls.Count

                        End If

                        busqueda.Items.Add(nombreJuegoVisor.ToUpper)


                    Else

                        Dim generoMinuscula As String = genreGames.ToLower

                        ' Filtering is a substring test on the whole genre text, so filter "RPG"
                        ' matches "Action RPG,Strategy".
                        If generoMinuscula.Contains(FILTRO_GENERO.ToLower) Then


                            If modoParrilla.Checked Then

                                VisorParrilla.añadirImagen(CARATULA_BASE, rutaCaratulaJuegoVisor, nombreJuegoVisor, genreGames, 0, 0)
                                cuenta = VisorParrilla.Controls.Count

                            Else

                                añadirJuegoALista(nombreJuegoVisor, CARATULA_BASE, rutaCaratulaJuegoVisor, genreGames)
                                cuenta = VisorLista.Controls.Count

                            End If

                            busqueda.Items.Add(nombreJuegoVisor.ToUpper)
                        End If

                    End If


                    ' Genres are gathered from every entry with a cover, including ones the filter
                    ' hid, so other genres stay selectable. Parts are uppercased but not trimmed,
                    ' so "RPG" and " RPG" become separate items.
                    Dim genreArray() As String = genreGames.ToUpper.Split(","c)

                    For Each gen As String In genreArray
                        If Not lista_generos1.Items.Contains(gen) Then
                            lista_generos1.Items.Add(gen)
                        End If
                    Next

                    lista_generos1.Sorted = True

                End If
nextis:
                ' The progress text and a UI pump run every 15th item (0, 15, 30, …), for example
                ' "Cargando elemento 30 de 120..".
                If matriz Mod 15 = 0 Then
                    textoCarga.Text = traducir("Cargando elemento ", False) & matriz & traducir(" de ", False) & prioridades.Items.Count & ".."
                    Application.DoEvents()
                    Thread.Sleep(1)
                End If

                matriz += 1

            End While

            Application.DoEvents()
            Thread.Sleep(1)

        Catch ex_bucleCargas As Exception

        End Try

final:


        busqueda.Sorted = True
        lista_generos1.Sorted = True
        lista_generos1.Sorted = False

        lista_generos1.Items.Insert(0, traducir("TODOS", False))

        ' filtroActivado is cleared around this selection change, and the selection leaves the box
        ' showing the all-genres entry after every load.
        filtroActivado = False
        lista_generos1.SelectedIndex = 0
        filtroActivado = True

        ' Emptiness counts the lines read from the file, not the items displayed. A catalogue
        ' whose entries all lack covers or are filtered out does not trigger the empty dialog.
        If prioridades.Items.Count = 0 Then
            listavacia = True
        Else
            listavacia = False
        End If

        contarJuegosProgramas()

        Dim tipo_elemento As String = ""

        If modoJuegos.Checked = True Then
            tipo_elemento = "juego"

        Else

            tipo_elemento = "programa"
        End If

        If listavacia Then

            Dim msg As New ningunjuego
            msg.ShowDialog()

        End If

        ' fileDATOS and the mode check marks are re-derived from each other so both agree when
        ' loading ends, even after an early jump to final.
        If tipo_elemento = "juego" Then
            fileDATOS = f_juegos
        Else
            fileDATOS = f_programas
        End If

        If fileDATOS = f_juegos Then
            modoJuegos.Checked = True
            modoProgramas.Checked = False
        Else
            modoJuegos.Checked = False
            modoProgramas.Checked = True
        End If

        panelCarga.Visible = False

        verLista.Enabled = True
        verParrilla.Enabled = True
        modoJuegos.Enabled = True
        modoProgramas.Enabled = True
        modoLista.Enabled = True
        modoParrilla.Enabled = True
        lista_generos1.Enabled = True
        MostrarTodo.Enabled = True
        verGames.Enabled = True
        verPrograms.Enabled = True

        If modoLista.Checked Then
            VisorLista.Focus()
        Else
            VisorParrilla.Focus()
        End If
        ' The last zoom level is reapplied, defaulting to 5 when none has been set.
        If LAST_ZOOM > 0 Then
            hacerZoom(LAST_ZOOM)
        Else
            hacerZoom(5)
        End If
        EstadísticasToolStripMenuItem.Enabled = True

    End Sub 'cargarJuegosProgramas

    ''' <summary>
    ''' Adds one list row. With Dock Top, BringToFront makes the newest row dock last, so it lands
    ''' below the earlier rows and the list keeps the alphabetical load order.
    ''' </summary>
    Public Sub añadirJuegoALista(ByVal t As String, ByVal i As String, ByVal f As String, ByVal g As String)
        Dim element As New elemLista
        element.INICIALIZAR(t, i, f, g)
        VisorLista.Controls.Add(element)
        element.Dock = DockStyle.Top
        element.BringToFront()
    End Sub
    Public Sub VisorListaBorrar()
        VisorLista.Controls.Clear()
    End Sub

    Private Sub VisorParrilla_MouseWheel(sender As Object, e As MouseEventArgs)


        VisorParrilla.AutoScrollPosition = VisorParrilla.AutoScrollPosition


    End Sub

    ''' <summary>
    ''' Periodically returns keyboard focus to the active viewer. It pauses while focoListaOff is
    ''' set, so typing in the search or genre boxes is not interrupted.
    ''' </summary>
    Private Sub tFocus_Tick(sender As Object, e As EventArgs) Handles tfocus.Tick

        If ACTIVO And focoListaOff = False Then
            If modoLista.Checked Then
                VisorLista.Focus()
            Else
                VisorParrilla.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Hovering over the search or genre boxes suspends the focus timer.
    ''' </summary>
    Private Sub busqueda_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles busqueda.MouseEnter, lista_generos1.MouseEnter, lista_generos0.MouseEnter
        focoListaOff = True
    End Sub
    Private Sub busqueda_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles busqueda.SelectedIndexChanged, lista_generos1.SelectedIndexChanged, lista_generos0.SelectedIndexChanged
        ' Picking a name in the search box selects the matching card, then clears the selection so
        ' the same name can be picked again. It also turns the focus timer back on.
        If Not busqueda.SelectedIndex = -1 Then
            seleccionarFichaPorNombre(busqueda.Text)
            busqueda.SelectedIndex = -1
            focoListaOff = False
        End If
    End Sub
    ''' <summary>
    ''' Formats the current local time as HH:mm:ss by zero-padding each part, for example 9:05:03
    ''' becomes "09:05:03".
    ''' </summary>
    Function getHora() As String
        Dim h As String = Now.Hour
        Dim min As String = Now.Minute
        Dim s As String = Now.Second
        If h.Length = 1 Then
            h = "0" & h
        End If
        If min.Length = 1 Then
            min = "0" & min
        End If
        If s.Length = 1 Then
            s = "0" & s
        End If
        Return h & ":" & min & ":" & s
    End Function
End Class
