' Handles the main form's events; most of the work happens in the tcontrol tick, which polls the
' shared SOLICITUD_* fields and acts on each one that is set. Each request is cleared before it is
' handled, so it runs only once. Other code makes a request by setting one of those fields. The
' tick then reads the data file that modoJuegos selects (f_juegos or f_programas, kept in the
' shared fileDATOS), whose lines hold "·"-separated fields: name, file, image path and
' comma-separated genres. The configuration and card requests switch the timer off while their
' modal dialog is open, and the marquee runs on its own timer, holding back SOLICITUD_MARQUESINA
' while a temporary message shows.
Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    'menu.... :S

    'timers

    'marquesina

#Region "TIMER PRINCIPAL"
    ''' <summary>
    ''' Runs on every tick in a fixed order; a close request pre-empts everything, since salir() is
    ''' called instead of the remaining steps.
    ''' </summary>
    Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
        LiberarMemoria(64)

        ' The flag is cleared before salir() so that a later tick does not call it a second time.
        If (SOLICITUD_CERRAR_PROGRAMA) Then
            SOLICITUD_CERRAR_PROGRAMA = False
            salir()
        Else
            ' In list mode z1 to z6 are hidden and in grid mode shown; testing z1 first means the
            ' six Visible setters run only when the mode has changed.
            If (modoLista.Checked) Then
                If (z1.Visible) Then
                    z1.Visible = False
                    z2.Visible = False
                    z3.Visible = False
                    z4.Visible = False
                    z5.Visible = False
                    z6.Visible = False
                End If
            Else
                If (Not z1.Visible) Then
                    z1.Visible = True
                    z2.Visible = True
                    z3.Visible = True
                    z4.Visible = True
                    z5.Visible = True
                    z6.Visible = True
                End If
            End If

            ' Network and license icons are refreshed on every tick, so they follow changes
            ' without needing any event.
            If (My.Computer.Network.IsAvailable) Then
                estadoRed.Image = iCon1.Image
            Else
                estadoRed.Image = iCon0.Image
            End If

            ' The license state also switches the menus: the programs menu is shown and the
            ' register entries hidden when licensed, and the reverse otherwise.
            If (getEstadoLicencia()) Then
                estadoLic.Image = iLic1.Image
                menuProgramas.Visible = True
                btnMenuRegistrar.Visible = False
                sepMenuRegistrar.Visible = False
            Else
                estadoLic.Image = iLic0.Image
                menuProgramas.Visible = False
                btnMenuRegistrar.Visible = True
                sepMenuRegistrar.Visible = True
            End If

            'SOLICITUDES GENERALES
            tcontrol.Interval = 100

            If (SOLICITUD_VER_ESTADISTICAS) Then
                SOLICITUD_VER_ESTADISTICAS = False
                cargarGraficoEstadistico()
            End If

            'solicitud de configuración de fichas
            If (SOLICITUD_CONFIGURAR <> "") Then
                ' The timer is stopped for the modal dialog, because a Windows Forms timer keeps
                ' ticking while ShowDialog pumps messages, and the handler could otherwise
                ' re-enter and open a second dialog.
                tcontrol.Enabled = False

                Try
                    Dim i As Integer = 0
                    Dim aID As Integer = -1

                    ' The four lists get one entry per line in file order, so index aID picks the
                    ' fields of the matching line: arrID holds field 0, arrNOMBRES field 1,
                    ' arrFILE field 2 and arrIMAGENES field 3, read back in the same order below.
                    Dim arrID As New ArrayList
                    Dim arrNOMBRES As New ArrayList
                    Dim arrFILE As New ArrayList
                    Dim arrIMAGENES As New ArrayList

                    Dim nombre As String = ""
                    Dim file As String = ""
                    Dim imagen As String = ""
                    Dim generos As String = ""

                    ' The request is copied and cleared at once so the next tick does not handle
                    ' it again, even if loading fails.
                    Dim ficha As String = SOLICITUD_CONFIGURAR
                    SOLICITUD_CONFIGURAR = ""

                    'cambiando dir
                    If (modoJuegos.Checked) Then fileDATOS = f_juegos Else fileDATOS = f_programas

                    Using r0 As StreamReader = New StreamReader(fileDATOS, System.Text.Encoding.[Default], True)

                        While Not r0.EndOfStream
                            Dim linea As String = r0.ReadLine
                            ' A line with fewer than four fields makes DATA(3) throw, which ends
                            ' the whole request in the outer Catch with the error box.
                            Dim DATA() As String = linea.Split("·")

                            nombre = DATA(0)
                            file = DATA(1)
                            imagen = DATA(2)
                            generos = DATA(3)

                            arrID.Add(nombre)
                            arrNOMBRES.Add(file)
                            arrFILE.Add(imagen)
                            arrIMAGENES.Add(generos)

                            ' Field 1 is matched against the request; because the loop does not
                            ' stop, the last matching line wins when there are duplicates.
                            If (file = ficha) Then aID = i

                            i += 1
                        End While

                    End Using

                    ' aID stays -1 when no line matched, which shows the same error box as an
                    ' exception.
                    If (aID <> -1) Then
                        nombre = arrID(aID).ToString
                        file = arrNOMBRES(aID).ToString
                        imagen = arrFILE(aID).ToString
                        generos = arrIMAGENES(aID).ToString

                        cambiarDirs()

                        Try
                            ' The stored image path is split on the backslash into folder and
                            ' name. For example, "abc\xyz" gives d_caratulas + "abc\xyz.png", with
                            ' d_posibles + "xyz.png" as the fallback. A path without a backslash
                            ' makes ss(1) throw and leaves imagen empty.
                            Dim ss() As String = imagen.Split("\")
                            Dim dira As String = ss(0)
                            Dim archivo As String = ss(1)

                            'caratulas\{%}.png
                            Dim NEW_DIR As String = d_caratulas + dira + "\" + archivo + ".png"
                            Dim NEW_DIR_INWEB As String = d_posibles + archivo + ".png"

                            If (My.Computer.FileSystem.FileExists(NEW_DIR)) Then
                                imagen = NEW_DIR
                            ElseIf (My.Computer.FileSystem.FileExists(NEW_DIR_INWEB)) Then
                                ' A cover found only under d_posibles is copied, overwriting, into
                                ' the covers folder, so later lookups find it at NEW_DIR.
                                My.Computer.FileSystem.CopyFile(NEW_DIR_INWEB, NEW_DIR, True)
                                imagen = NEW_DIR
                            Else
                                imagen = ""
                            End If
                        Catch ex As Exception
                            imagen = ""
                        End Try

                        ' nd.png is written from iPreviewND when absent, after crearDirs; any
                        ' failure is ignored, and the missing-cover fallback below then does not
                        ' apply.
                        Dim ND_DIR_FILE As String = d_caratulas + "nd.png"
                        If Not My.Computer.FileSystem.FileExists(ND_DIR_FILE) Then
                            Try
                                crearDirs()
                                iPreviewND.Image.Save(ND_DIR_FILE.Replace("\", IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Png)
                            Catch ex As Exception
                            End Try
                        End If

                        ' An empty or missing cover path is replaced by nd.png when that file
                        ' exists, so the preview Load gets a real file where possible.
                        If Not My.Computer.FileSystem.FileExists(imagen) Then
                            If My.Computer.FileSystem.FileExists(ND_DIR_FILE) Then imagen = ND_DIR_FILE
                        End If

                        ' The dialog is filled before ShowDialog; GET_PARAMETROS receives the name
                        ' after Sistema.normalizar has been applied in tNOMBRE, not the raw field.
                        Dim win As New configGame
                        generarCaratulaND()
                        win.VER_BORRAR = True
                        win.tNOMBRE.Text = Sistema.normalizar(nombre)
                        win.tIMAGEN.Text = imagen
                        win.previewCaratula.Load(imagen.Replace("\", IO.Path.DirectorySeparatorChar))
                        win.tFILE.Text = file
                        win.cargarListaGeneros()
                        win.tGENEROS.Text = generos
                        win.PARAMETROS_ACTUAL = GET_PARAMETROS(win.tNOMBRE.Text)
                        ' OK and Abort both call actualizarFICHA with the original file field as
                        ' key plus the edited values, differing only in the last argument (False
                        ' or True), and both reload the collection; any other result changes
                        ' nothing.
                        Dim dR As DialogResult = win.ShowDialog()
                        If (dR = Windows.Forms.DialogResult.OK) Then
                            actualizarFICHA(win.tNOMBRE.Text, file, win.tFILE.Text, win.tIMAGEN.Text, win.tGENEROS.Text, False)
                            cargarJuegosProgramas()
                        ElseIf (dR = Windows.Forms.DialogResult.Abort) Then
                            actualizarFICHA(win.tNOMBRE.Text, file, win.tFILE.Text, win.tIMAGEN.Text, win.tGENEROS.Text, True)
                            cargarJuegosProgramas()
                        Else
                            'actualización cancelada!
                        End If
                    Else
                        mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Se ha producido un error al cargar el panel de configuración.", False))
                    End If
                Catch ex As Exception
                    mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Se ha producido un error al cargar el panel de configuración.", False))
                End Try

                ' Reached after both the success path and the error path, because the Try catches
                ' everything.
                tcontrol.Enabled = True
            End If

            ' A pending marquee text is shown only while solicitudMarquesinaActivada is True;
            ' mostrarMarquesina sets it False, so a request waits rather than being lost until the
            ' temporary message ends.
            If solicitudMarquesinaActivada Then
                If SOLICITUD_MARQUESINA <> "" Then
                    marquesina.Text = SOLICITUD_MARQUESINA
                    SOLICITUD_MARQUESINA = ""
                End If
            End If

            ' Rebuilds the side panel with the entries of one genre; the request is lower-cased
            ' once, and the value "##all_genres##" selects every entry.
            If SOLICITUD_ELEMS_X_GENERO <> "" Then
                Dim generoToSearch As String = SOLICITUD_ELEMS_X_GENERO.ToLower
                SOLICITUD_ELEMS_X_GENERO = ""

                Try
                    If (modoJuegos.Checked) Then fileDATOS = f_juegos Else fileDATOS = f_programas

                    Dim name As String = ""
                    Dim file As String = ""
                    Dim img As String = ""

                    Using r0 As StreamReader = New StreamReader(fileDATOS, System.Text.Encoding.[Default], True)
                        ' The panel is cleared only after the data file has opened, so a missing
                        ' file leaves the previous panel untouched.
                        goGRAFICO.borrarPanelLateral()

                        While Not r0.EndOfStream
                            Dim linea As String = r0.ReadLine
                            Dim DATA() As String = linea.Split("·")

                            name = DATA(0)
                            file = DATA(1)
                            img = DATA(2)

                            ' For all genres each line is added with its whole genre field.
                            ' Otherwise each comma-separated genre is compared case-insensitively
                            ' and the entry is added with that single genre. For example,
                            ' "Action,RPG" with request "rpg" adds it with "RPG".
                            Dim listaGeneros() As String = DATA(3).Split(",")

                            If (generoToSearch.ToLower = "##all_genres##") Then
                                goGRAFICO.agregarCtrl(name, file, img, DATA(3), True)
                            Else
                                'comparamos cada uno de los generos
                                For Each genero As String In listaGeneros
                                    If (genero.ToLower = generoToSearch.ToLower) Then
                                        goGRAFICO.agregarCtrl(name, file, img, genero, True)
                                    End If
                                Next
                            End If
                        End While

                    End Using

                    ' Any exception, including a line with fewer than four fields, skips showing
                    ' the panel and is ignored without a message.
                    goGRAFICO.mostrarPanelLateral()
                Catch ex As Exception
                End Try
            End If

            ' Opens the card for one entry; SOLICITUD_FICHA holds the value of field 1 of the
            ' wanted line.
            If (SOLICITUD_FICHA <> "") Then
                tcontrol.Enabled = False

                crearDirs()

                Try
                    Using w As New viewGame()
                        Me.ocultarGlobales()
                        ' When CIBER_ADM_PASS is non-empty, the config button of the card is
                        ' hidden.
                        If (CIBER_ADM_PASS <> "") Then w.btnConfig.Visible = False
                        ' Monitoring is stopped before the card opens and is started again only if
                        ' the user confirms with OK.
                        Me.TERMINAR_Monitorizacion()

                        Dim ENCONTRADO As Boolean = False
                        Dim nombre As String = ""
                        Dim file As String = ""
                        Dim imagen As String = ""
                        Dim generos As String = ""

                        Dim fichaJuego As String = SOLICITUD_FICHA
                        SOLICITUD_FICHA = ""

                        Dim W1 As Integer = 0
                        Dim H1 As Integer = 0

                        ' Offsets come from half the size difference between VisorParrilla and the
                        ' card, e.g. an 800-wide viewer and a 400-wide card give W1 = 200; the
                        ' point becomes the card's Location.
                        W1 = VisorParrilla.Width / 2 - w.Width / 2
                        H1 = VisorParrilla.Height / 2 - w.Height / 2

                        'cambiando dir
                        If (modoJuegos.Checked) Then fileDATOS = f_juegos Else fileDATOS = f_programas

                        Using r0 As StreamReader = New StreamReader(fileDATOS, System.Text.Encoding.[Default], True)

                            While Not r0.EndOfStream
                                Dim linea As String = r0.ReadLine
                                Dim DATA() As String = linea.Split("·")

                                nombre = DATA(0)
                                file = DATA(1)
                                imagen = DATA(2)
                                generos = DATA(3)

                                ' The search stops at the first line whose field 1 equals the
                                ' request. If none matches, the variables keep the last line's
                                ' values, but ENCONTRADO stays False so they are not used.
                                If (file = fichaJuego) Then
                                    ENCONTRADO = True
                                    Exit While
                                End If
                            End While

                        End Using

                        If (ENCONTRADO) Then
                            cambiarDirs()

                            Dim nIMAGEN As String = ""

                            ' Same cover lookup as the configuration request, but into nIMAGEN,
                            ' which starts empty so the nd.png fallback applies whenever no cover
                            ' is found.
                            Try
                                Dim ss() As String = imagen.Split("\")
                                Dim dira As String = ss(0)
                                Dim archivo As String = ss(1)

                                'caratulas\{%}.png
                                Dim NEW_DIR As String = d_caratulas + dira + "\" + archivo + ".png"
                                Dim NEW_DIR_INWEB As String = d_posibles + archivo + ".png"

                                If (My.Computer.FileSystem.FileExists(NEW_DIR)) Then
                                    nIMAGEN = NEW_DIR
                                ElseIf (My.Computer.FileSystem.FileExists(NEW_DIR_INWEB)) Then
                                    My.Computer.FileSystem.CopyFile(NEW_DIR_INWEB, NEW_DIR, True)
                                    nIMAGEN = NEW_DIR
                                Else
                                    nIMAGEN = ""
                                End If
                            Catch ex As Exception
                                nIMAGEN = ""
                            End Try

                            Dim ND_DIR_FILE As String = d_caratulas + "nd.png"
                            If Not My.Computer.FileSystem.FileExists(ND_DIR_FILE) Then
                                Try
                                    crearDirs()
                                    iPreviewND.Image.Save(ND_DIR_FILE.Replace("\", IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Png)
                                Catch ex As Exception
                                End Try
                            End If

                            If Not My.Computer.FileSystem.FileExists(nIMAGEN) Then
                                If My.Computer.FileSystem.FileExists(ND_DIR_FILE) Then nIMAGEN = ND_DIR_FILE
                            End If

                            w.titulo.Text = nombre

                            'tiempo de uso
                            If goCFG.MONITORIZACION_ACTIVADA.Checked Then
                                w.tiempoUSO.Visible = True
                                If My.Computer.FileSystem.FileExists(file) Then
                                    w.tiempoUSO.Text = idioma.traducir("Tiempo de Uso:", False) + vbCr + GET_TIEMPO_DE_JUEGO_STR(file)
                                Else
                                    w.tiempoUSO.Text = "Tiempo de Uso:" + vbCr + "No disponible."
                                End If
                            Else
                                w.tiempoUSO.Visible = True
                                w.tiempoUSO.Text = "Ver estadísticas."
                            End If

                            ' Backslashes are turned into the platform separator before the poster
                            ' is loaded.
                            w.poster.Load(nIMAGEN.Replace("\", IO.Path.DirectorySeparatorChar))

                            If My.Computer.FileSystem.FileExists(fichaJuego) Or fichaJuego.ToLower.StartsWith("steam://") Then
                                w.FILE_TO_PLAY = fichaJuego
                                w.btnPlay.Enabled = True
                                w.btnPlay.Text = "Ejecutar"
                            Else
                                w.FILE_TO_PLAY = fichaJuego
                                w.btnPlay.Enabled = False
                                w.btnPlay.Text = "No instalado"
                            End If

                            w.Location = New System.Drawing.Point(W1, H1)

                            ' On OK a marquee of 3 with window hiding requested is shown and
                            ' monitoring starts for the entry; other results do nothing here.
                            If (w.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                                If (modoJuegos.Checked) Then mostrarMarquesina(3, idioma.traducir("Cargando el juego: ", False) + nombre, True) Else mostrarMarquesina(3, idioma.traducir("Cargando el programa: ", False) + nombre, True)
                                Me.COMENZAR_Monitorizacion(fichaJuego)
                            Else
                                'el usuario desea ver alguna estadística!!
                            End If
                        Else
                            If (modoJuegos.Checked) Then
                                mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Se ha producido un error al cargar la ficha del juego seleccionado.", False))
                            Else
                                mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Se ha producido un error al cargar la ficha del programa seleccionado.", False))
                            End If
                        End If
                    End Using

                Catch ex As Exception
                    ' Any exception in the card flow shows the same message as an entry that was
                    ' not found.
                    If (modoJuegos.Checked) Then
                        mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Se ha producido un error al cargar la ficha del juego seleccionado.", False))
                    Else
                        mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Se ha producido un error al cargar la ficha del programa seleccionado.", False))
                    End If
                End Try

                tcontrol.Enabled = True
            End If
        End If
    End Sub
#End Region

#Region "MODULO MONITORIZACION"
#End Region

#Region "EVENTOS TASK-BAR"
    Private Sub nicon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nicon.MouseDoubleClick
        ' Double-click toggles between shown and hidden according to OCULTO.
        If OCULTO Then mostrar() Else Me.ocultar()
    End Sub

    Private Sub nicon_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nicon.MouseClick
        ' Right-click turns the main timer back on if it is off, stops monitoring and opens a
        ' fresh popup only when the current one is not visible, so goPopUp must already hold an
        ' instance.
        If e.Button = MouseButtons.Right Then
            If Not Me.tcontrol.Enabled Then Me.tcontrol.Enabled = True
            Dim SELECTED As Integer = 0

            If Not goPopUp.Visible Then
                Me.TERMINAR_Monitorizacion()
                goPopUp = New moduloPopUp(True, SELECTED)
                goPopUp.mostrar()
            End If
        End If
    End Sub
#End Region

#Region "EVENTOS RESTO"

    Private Sub miniLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miniLogo.Click
        AcercaDe()
    End Sub

    Private Sub tituloPrograma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tituloPrograma.Click
        AcercaDe()
    End Sub

    ''' <summary>
    ''' Games can always be added, while adding programs needs a valid license; otherwise the
    ''' unregistered notice appears.
    ''' </summary>
    Private Sub BTN_ADD_J2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_ADD_J2.Click
        addJuegoPrograma("juego")
    End Sub

    Private Sub BTN_ADD_P2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_ADD_P2.Click
        If (getEstadoLicencia()) Then
            addJuegoPrograma("programa")
        Else
            MostrarAvisoNoRegistrado()
        End If
    End Sub

    ''' <summary>
    ''' Hovering swaps each add button between its 2 and 1 images.
    ''' </summary>
    Private Sub btnAddJuego_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_ADD_J2.MouseEnter
        BTN_ADD_J2.Image = iJuego2.Image
    End Sub

    Private Sub btnAddJuego_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_ADD_J2.MouseLeave
        BTN_ADD_J2.Image = iJuego1.Image
    End Sub

    Private Sub btnAddPrograma_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_ADD_P2.MouseEnter
        BTN_ADD_P2.Image = iPrograma2.Image
    End Sub

    Private Sub btnAddPrograma_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_ADD_P2.MouseLeave
        BTN_ADD_P2.Image = iPrograma1.Image
    End Sub

#End Region

#Region "OPCIONES GENERALES"
    Private Sub LicenciaDeUsoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenciaDeUsoToolStripMenuItem.Click
        verLicencia()
    End Sub

    Private Sub estadoLic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles estadoLic.Click
        registrarPrograma(True)
    End Sub

    Private Sub RegistrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenuRegistrar.Click
        registrarPrograma(True)
    End Sub

    Private Sub VisorParrilla_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Entering the grid viewer sets focoListaOff to False and ACTIVO to True.
        focoListaOff = False
        ACTIVO = True
    End Sub

    Private Sub VisorParrilla_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Both delete buttons go through borrarTodo, using the type names "games" and "programs".
    ''' </summary>
    Private Sub BorrarTodasLasFichasDeJuegosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_DEL1.Click
        borrarTodo("games")
    End Sub

    Private Sub BTN_DEL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_DEL2.Click
        borrarTodo("programs")
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes the whole data file of the chosen type and reloads;
    ''' mybox's result is used as the Boolean answer, and a failed delete calls criticalError.
    ''' </summary>
    Public Sub borrarTodo_old(ByVal tipo As String)
        Dim str As String = ""
        tipo = tipo.ToLower

        If tipo = "games" Then
            str = idioma.traducir("¿Estas completamente seguro de que deseas eliminar todas las fichas de JUEGOS agregadas a tu colección?", False)
        Else
            str = idioma.traducir("¿Estas completamente seguro de que deseas eliminar todas las fichas de PROGRAMAS agregadas a tu colección?", False)
        End If

        If mybox(4, idioma.traducir("ATENCIÓN", False), str) Then
            ' Any type other than "games", after lower-casing, selects the programs file.
            If tipo = "games" Then fileDATOS = f_juegos Else fileDATOS = f_programas

            Try
                My.Computer.FileSystem.DeleteFile(fileDATOS)
                cargarJuegosProgramas()
            Catch ex As Exception
                criticalError()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Lists every entry that has a non-empty name and file in delPanel and reloads only when the
    ''' panel returns OK; nothing is deleted in this method itself.
    ''' </summary>
    Public Sub borrarTodo(ByVal tipo As String)
        tipo = tipo.ToLower

        If tipo = "games" Then fileDATOS = f_juegos Else fileDATOS = f_programas

        Try
            Dim i As Integer = 0

            Dim d As New delPanel

            Using r0 As StreamReader = New StreamReader(fileDATOS, System.Text.Encoding.[Default], True)

                While Not r0.EndOfStream
                    Dim linea As String = r0.ReadLine
                    Dim DATA() As String = linea.Split("·")

                    Dim nombre As String = DATA(0)
                    Dim file As String = DATA(1)

                    ' Lines with an empty field 0 or 1 are skipped and not counted; a non-empty
                    ' line without a "·" makes DATA(1) throw and ends the method silently.
                    If nombre <> "" And file <> "" Then
                        d.add(nombre, file)
                        i += 1
                    End If
                End While

            End Using

            ' i counts added rows, so an empty or all-blank file gives the notice instead of an
            ' empty panel; a missing file throws in the reader and is swallowed with no message.
            If i = 0 Then
                mybox(3, "AVISO", "No existe ningún elemento en la colección.")
            Else
                If d.ShowDialog = Windows.Forms.DialogResult.OK Then
                    cargarJuegosProgramas()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "MARQUESINA"
    ''' <summary>
    ''' Shows a temporary message and starts tmarquesina; segs is counted in tmarquesina ticks, and
    ''' ocultarVentana asks for the window to hide when the message ends.
    ''' </summary>
    Public Sub mostrarMarquesina(ByVal segs As Integer, ByVal mensaje As String, Optional ByVal ocultarVentana As Boolean = False)
        solicitudMarquesinaActivada = False 'desactivamos marquesina principal
        ' The counter restarts at 0, so a new message replaces a running one with its full
        ' duration.
        tmarquesinaCONT = 0
        tmarquesinaSEGS = segs
        tmarquesinaMENS = mensaje
        tmarquesinaHIDE = ocultarVentana
        marquesina.Text = tmarquesinaMENS
        tmarquesina.Enabled = True
    End Sub

    Private Sub tmarquesina_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmarquesina.Tick
        ' Counts while CONT <= SEGS, so segs = 3 takes the counter from 0 to 4 and clears the
        ' message on the fifth tick, i.e. segs + 2 ticks.
        If Me.tmarquesinaCONT <= Me.tmarquesinaSEGS Then
            Me.tmarquesinaCONT += 1
        Else
            tmarquesina.Enabled = False
            marquesina.Text = ""

            ' Lets the main timer show SOLICITUD_MARQUESINA again.
            solicitudMarquesinaActivada = True

            ' Hiding needs both the request and OCULTAR_AUTOMATICAMENTE checked in goCFG.
            If Me.tmarquesinaHIDE Then
                If goCFG.OCULTAR_AUTOMATICAMENTE.Checked Then ocultar()
            End If
        End If
    End Sub
#End Region

#Region "botones realID"

    Private Sub verLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verLista.Click
        btnVerLista()
    End Sub

    Private Sub verParrilla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verParrilla.Click
        btnVerParrilla()
    End Sub

    Private Sub z1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z1.Click
        ' Each zoom button applies its level and then recounts the entries.
        hacerZoom(1)
        contarJuegosProgramas()
    End Sub

    Private Sub z2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z2.Click
        hacerZoom(2)
        contarJuegosProgramas()
    End Sub

    Private Sub z3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z3.Click
        hacerZoom(3)
        contarJuegosProgramas()
    End Sub

    Private Sub z4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z4.Click
        hacerZoom(4)
        contarJuegosProgramas()
    End Sub

    Private Sub z5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z5.Click
        hacerZoom(5)
        contarJuegosProgramas()
    End Sub

    Private Sub z6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z6.Click
        hacerZoom(6)
        contarJuegosProgramas()
    End Sub

    Public Sub hacerZoom(ByVal id As Integer)
        ' All six buttons are reset to their a images first, so only the chosen one ends up with
        ' its b image. The sizes are 90, 120, 160, 256, 300 or 400 for id 1 to 6, passed to
        ' VisorParrilla.hacerZoom before TAM_ZOOM is set.
        z1.Image = iz1a.Image
        z2.Image = iz2a.Image
        z3.Image = iz3a.Image
        z4.Image = iz4a.Image
        z5.Image = iz5a.Image
        z6.Image = iz6a.Image

        ' LAST_ZOOM is stored even for an id outside 1 to 6; in that case every button stays
        ' unmarked and the viewer size does not change.
        LAST_ZOOM = id

        If (id = 1) Then
            z1.Image = iz1b.Image
            VisorParrilla.hacerZoom(90)
            VisorParrilla.TAM_ZOOM = 90
        ElseIf (id = 2) Then
            z2.Image = iz2b.Image
            VisorParrilla.hacerZoom(120)
            VisorParrilla.TAM_ZOOM = 120
        ElseIf (id = 3) Then
            z3.Image = iz3b.Image
            VisorParrilla.hacerZoom(160)
            VisorParrilla.TAM_ZOOM = 160
        ElseIf (id = 4) Then
            z4.Image = iz4b.Image
            VisorParrilla.hacerZoom(256)
            VisorParrilla.TAM_ZOOM = 256
        ElseIf (id = 5) Then
            z5.Image = iz5b.Image
            VisorParrilla.hacerZoom(300)
            VisorParrilla.TAM_ZOOM = 300
        ElseIf (id = 6) Then
            z6.Image = iz6b.Image
            VisorParrilla.hacerZoom(400)
            VisorParrilla.TAM_ZOOM = 400
        End If

    End Sub
#End Region

End Class
