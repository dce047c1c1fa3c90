' Handles the main form's options menu, the collection-count message and tracking of how long each
' launched item runs. contarJuegosProgramas counts the child controls of the list or grid viewer
' and shows the result in the marquee. GuardarGaleria renders the cover grid to a JPEG, shows a
' preview and then puts the viewer back as it was. COMENZAR_Monitorizacion loads an item's stored
' total, tmonitorizacion_Tick adds one per tick while a matching process runs, and
' TERMINAR_Monitorizacion writes the sum back to the time file. M_ID, T_ACTUAL_ELEMENTO and
' T_TOTAL_ELEMENTO are shared by these three and reset after each session.
Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Monitorización de tiempos
    Public Sub contarJuegosProgramas()
        ' Any exception here leaves the marquee unchanged and returns without reporting.
        Try
            Dim elemento As String
            Dim TOTAL_ITEMS As Integer = 0
            Dim FILTRADO As Boolean = False

            elemento = ""
            TOTAL_ITEMS = 0
            FILTRADO = False

            'Detectar Item a ver
            If Me.modoJuegos.Checked = True Then
                elemento = "juego"
            Else
                elemento = "programa"
            End If
            'Contar Items
            If modoLista.Checked = True Then
                ' The count is the number of child controls in whichever viewer is active, so it
                ' reflects only what is currently loaded after any genre filter.
                TOTAL_ITEMS = Me.VisorLista.Controls.Count
            Else
                TOTAL_ITEMS = Me.VisorParrilla.Controls.Count
            End If

            'Detectar filtros
            If Me.FILTRO_GENERO <> "" And Me.FILTRO_GENERO <> "*" And Me.FILTRO_GENERO <> "TODOS" Then
                FILTRADO = True
            Else
                FILTRADO = False
            End If

            'Mostrar Marquesina con resultados
            If (TOTAL_ITEMS = 0) Then
                ' Three wordings are chosen by count: none, exactly one, or many. The item word
                ' "juego" or "programa" is not passed through the translator, only the fixed text
                ' around it is.
                If (FILTRADO = True) Then
                    Me.mostrarMarquesina(3, idioma.traducir("No se ha encontrado ningún ", False) + elemento + idioma.traducir(" en tu colección con el género (", False) + Me.FILTRO_GENERO + ").", False)
                Else
                    Me.mostrarMarquesina(3, idioma.traducir("No se ha encontrado ningún ", False) + elemento + idioma.traducir(" en tu colección.", False), False)
                End If
            ElseIf (TOTAL_ITEMS = 1) Then
                If (FILTRADO = True) Then
                    Me.mostrarMarquesina(3, idioma.traducir("Se ha encontrado", False) + " 1 " + elemento + idioma.traducir(" en tu colección con el género (", False) + Me.FILTRO_GENERO + ").", False)
                Else
                    Me.mostrarMarquesina(3, idioma.traducir("Se ha encontrado", False) + " 1 " + elemento + idioma.traducir(" en tu colección.", False), False)
                End If
            Else
                If (FILTRADO = True) Then
                    ' The plural is built by appending "s", so 5 items filtered by genre X give
                    ' "Se han encontrado 5 juegos en tu colección con el género (X)." before
                    ' translation of the fixed parts.
                    Me.mostrarMarquesina(3, idioma.traducir("Se han encontrado ", False) + CStr(TOTAL_ITEMS) + " " + elemento + "s" + idioma.traducir(" en tu colección con el género (", False) + Me.FILTRO_GENERO + ").", False)
                Else
                    Me.mostrarMarquesina(3, idioma.traducir("Se han encontrado ", False) + CStr(TOTAL_ITEMS) + " " + elemento + "s" + idioma.traducir(" en tu colección.", False), False)
                End If
            End If

        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub main_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Re-applies the last zoom level after every resize, falling back to level 3 when
        ' LAST_ZOOM is zero or negative.
        If LAST_ZOOM > 0 Then
            Me.hacerZoom(LAST_ZOOM)
        Else
            Me.hacerZoom(3)
        End If
    End Sub

    Private Sub estadoRed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles estadoRed.Click
        If conectado() = True Then
            mybox(Msg.information, idioma.traducir("CONECTADO", False), idioma.traducir("Conexión establecida con el servidor.", False))
        Else
            mybox(Msg.err, idioma.traducir("NO CONECTADO", False), idioma.traducir("Imposible acceder al servidor, no hay acceso a la red.", False))
        End If
    End Sub

    Private Sub BuscarActualizacionesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuscarActualizacionesToolStripMenuItem.Click
        Call buscarActualizaciones(True)
    End Sub

    Private Sub VerPanelDeSoporteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VerPanelDeSoporteToolStripMenuItem.Click
        Call verSoporte()
    End Sub

    Public Function generarCaratulaND() As Boolean
        Try
            ' Writes the current iPreviewND image as nd.png only when that file does not exist
            ' yet, so an existing file is never overwritten.
            Dim ruta As String = d_caratulas + "nd.png"
            If My.Computer.FileSystem.FileExists(ruta) = False Then
                Try
                    Call crearDirs()
                    ' Backslashes are swapped for the platform's separator so the same path works
                    ' where "/" is used.
                    Me.iPreviewND.Image.Save(ruta.Replace("\", IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Png)
                Catch ex As Exception
                    ' A failed save is swallowed here, so the function still returns True; False
                    ' comes only from a failure in the outer block.
                    Exit Try
                End Try
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub VerImágenesExportadasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VerImágenesExportadasToolStripMenuItem.Click
        Try
            ' Directories are created first so the gallery folder exists before it is opened.
            Call crearDirs()
            abrirRuta(d_galerias)
        Catch ex As Exception
            Call criticalError()
        End Try
    End Sub

    Public Function GuardarGaleria(ByVal exportarTODO As Boolean) As Boolean
        Try
            Dim ruta As String = ""
            Dim estado As String = ""
            Call crearDirs()
            If Me.getMaximizado = True Then
                estado = "fullscreen"
            Else
                estado = "normal"
            End If
            If Me.modoJuegos.Checked = True Then
                ' The name depends on language, zoom and window state; with zoom 3 in a normal
                ' window the file is the translated "galeria_juegos" followed by "_z3_normal.jpg",
                ' so each combination overwrites its own earlier image.
                ruta = d_galerias + idioma.traducir("galeria_juegos", False) + "_z" + CStr(Me.LAST_ZOOM) + "_" + estado + ".jpg"
            Else
                ruta = d_galerias + idioma.traducir("galeria_programas", False) + "_z" + CStr(Me.LAST_ZOOM) + "_" + estado + ".jpg"
            End If

            Dim visor_w As Integer = 0
            Dim visor_h As Integer = 0

            ' DisplayRectangle covers the whole scrollable area, while Width and Height cover only
            ' the visible part, so the full export can be larger than the window.
            If exportarTODO = True Then
                visor_w = Me.VisorParrilla.DisplayRectangle.Width
                visor_h = Me.VisorParrilla.DisplayRectangle.Height
            Else
                visor_w = Me.VisorParrilla.Width
                visor_h = Me.VisorParrilla.Height
            End If

            ' The capture background color applies only while rendering; it is reset to
            ' COLOR_FONDO_CAPTURA_DEF after the Try block.
            Me.VisorParrilla.BackColor = COLOR_FONDO_CAPTURA

            Using salvar As New Bitmap(visor_w, visor_h)
                Dim rectSalvar As New Rectangle(0, 0, visor_w, visor_h)

                If Me.modoParrilla.Checked = True Then
                    If Me.VisorParrilla.Controls.Count > 0 Then

                        ' The viewer is hidden while it is resized and drawn, and shown again
                        ' after the Try block when grid mode is still on.
                        Me.VisorParrilla.Visible = False

                        If exportarTODO = True Then
                            'Exportar parrilla entera
                            Me.VisorParrilla.AutoScroll = False
                            ' Scrolling and docking are turned off so the panel can take the full
                            ' content size; otherwise the dock would shrink it back to the window.
                            Me.VisorParrilla.Dock = DockStyle.None
                            Me.VisorParrilla.Width = visor_w
                            Me.VisorParrilla.Height = visor_h
                        End If

                        Me.VisorParrilla.DrawToBitmap(salvar, rectSalvar)
                        ' Mono draws no child controls into the bitmap, so each cover is drawn in its place.
                        For Each miniatura As Control In Me.VisorParrilla.Controls
                            miniatura.DrawToBitmap(salvar, miniatura.Bounds)
                        Next
                        ' The JPEG is written before the preview opens, because the preview loads
                        ' it from disk.
                        salvar.Save(ruta.Replace("\", IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Jpeg)

                        Dim preview As capturas = New capturas
                        preview.preview.Load(ruta.Replace("\", IO.Path.DirectorySeparatorChar))
                        preview.preview.SizeMode = PictureBoxSizeMode.Zoom
                        ' OK with the first option opens the image itself, OK otherwise opens the
                        ' gallery folder, and any other result deletes the file, ignoring delete
                        ' errors.
                        If preview.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            If preview.opc1.Checked = True Then
                                abrirRuta(ruta)
                            Else
                                abrirRuta(d_galerias)
                            End If
                        Else
                            Try
                                My.Computer.FileSystem.DeleteFile(ruta)
                            Catch ex As Exception

                            End Try

                        End If

                        ' Leaves the Try so the bitmap is disposed and the restore steps below
                        ' still run.
                        Exit Try
                    Else
                        ' With no covers nothing is saved, but the restore steps below still run.
                        mybox(Msg.err, idioma.traducir("AVISO", False), idioma.traducir("No existe ningún elemento en la colección.", False))
                    End If
                Else
                    ' Outside grid mode, the method switches to the grid and calls itself; the
                    ' inner call does the capture and restore, so this call exits without
                    ' repeating the restore steps.
                    Call Me.btnVerParrilla()
                    Call GuardarGaleria(exportarTODO)
                    Exit Function
                End If
            End Using

        Catch ex As Exception
            Call criticalError()
        End Try
        ' Undoes the full-export layout: scrolling back on, size set small and docking restored so
        ' the panel fills its parent again.
        If Me.VisorParrilla.AutoScroll = False Then
            If exportarTODO = True Then
                Me.VisorParrilla.AutoScroll = True
                Me.VisorParrilla.Width = 1
                Me.VisorParrilla.Height = 1
                Me.VisorParrilla.Dock = DockStyle.Fill
            End If
        End If
        Me.VisorParrilla.BackColor = COLOR_FONDO_CAPTURA_DEF
        If Me.modoParrilla.Checked = True Then
            Me.VisorParrilla.Visible = True
        End If
    End Function
    Private Sub TodaLaColecciónToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TodaLaColecciónToolStripMenuItem.Click
        GuardarGaleria(True)
    End Sub

    Private Sub SoloLaParteVisibleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoloLaParteVisibleToolStripMenuItem.Click
        GuardarGaleria(False)
    End Sub

    Private Sub RealizarUnaCopiaDeSeguridadToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RealizarUnaCopiaDeSeguridadToolStripMenuItem1.Click
        Call ocultarGlobales()

        ' The form is disabled during the backup so no other action can run at the same time, then
        ' enabled again afterwards.
        Me.Enabled = False
        Call MakeBackup(True, False)
        Me.Enabled = True
    End Sub
    Private Sub RestaurarUnaCopiaDeSeguridadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RestaurarUnaCopiaDeSeguridadToolStripMenuItem.Click
        Call ocultarGlobales()

        Me.Enabled = False
        ' The collection is reloaded only when LoadBackup reports success; otherwise the current
        ' view stays as it was.
        If LoadBackup(True) = True Then
            Call Me.cargarJuegosProgramas()
        End If
        Me.Enabled = True
    End Sub

    Private Sub CambiarColorDeFondoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CambiarColorDeFondoToolStripMenuItem.Click
        Dim myDialog As New ColorDialog()
        If myDialog.ShowDialog() = DialogResult.OK Then
            ' The chosen color is used only by the next gallery capture; Cancel leaves it
            ' unchanged.
            COLOR_FONDO_CAPTURA = myDialog.Color
        End If
    End Sub

    Private Sub ColorDeFondoPorDefectoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorDeFondoPorDefectoToolStripMenuItem.Click
        COLOR_FONDO_CAPTURA = COLOR_FONDO_CAPTURA_DEF
    End Sub

    Private Sub ÚltimasImágenesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ÚltimasImágenesToolStripMenuItem.Click
        ' The recent-images window opens only when conectado() reports a connection; otherwise an
        ' error box is shown.
        If conectado() = True Then
            Dim NI As New NuevasImagenes
            NI.ShowDialog()
        Else
            mybox(3, idioma.traducir("NO CONECTADO", False), idioma.traducir("Imposible acceder al servidor, no hay acceso a la red.", False))
            Exit Sub
        End If
    End Sub
    Private Sub JuegosGratuitosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JuegosGratuitosToolStripMenuItem.Click
        Dim FG As New freeGames
        FG.ShowDialog()
    End Sub
    Public Sub COMENZAR_Monitorizacion(ByVal F As String)
        ' A session still running is closed first, so its time is saved before M_ID is replaced;
        ' this happens even when monitoring is disabled.
        If Me.tmonitorizacion.Enabled = True Then
            Me.TERMINAR_Monitorizacion()
        End If
        If Me.goCFG.MONITORIZACION_ACTIVADA.Checked = False Then
            Exit Sub
        End If
        ' The id is the lowercase file name without extension, so "C:\Games\Doom.EXE" becomes
        ' "doom".
        Me.M_ID = System.IO.Path.GetFileNameWithoutExtension(F).ToLower
        Me.T_ACTUAL_ELEMENTO = 0
        Me.T_TOTAL_ELEMENTO = 0
        Sistema.crearDirs()
        Try
            Using stream As StreamReader = New System.IO.StreamReader(Sistema.f_timecontrol, System.Text.Encoding.Default, True)
                Dim registro() As String
                While (stream.EndOfStream = False)
                    ' Each line of the time file is "id=total"; if the id appears more than once,
                    ' the last matching line wins.
                    registro = stream.ReadLine.Split("="c)
                    If registro(0) = Me.M_ID Then
                        Me.T_TOTAL_ELEMENTO = CLng(registro(1))
                    End If
                End While
            End Using
        Catch ex As Exception
            ' If the file is missing or a line cannot be read, the stored total starts from 0.
            Me.T_TOTAL_ELEMENTO = 0
        End Try
        ' Enabling the timer is what marks a session as active; TERMINAR_Monitorizacion checks
        ' this flag before saving.
        Me.tmonitorizacion.Enabled = True
    End Sub
    Public Sub TERMINAR_Monitorizacion()
        ' Only an active session is saved; in every case the shared id and counters are cleared at
        ' the end.
        If Me.tmonitorizacion.Enabled = True Then
            Me.tmonitorizacion.Enabled = False
            Call crearDirs()
            ' Session ticks are added to the stored total, so a stored 120 plus a 30-tick session
            ' gives 150.
            Me.T_TOTAL_ELEMENTO = Me.T_TOTAL_ELEMENTO + Me.T_ACTUAL_ELEMENTO

            'Lista
            Dim reglas As New Collections.ArrayList
            Dim reglas_val As New Collections.ArrayList

            Try
                Using stream As StreamReader = New System.IO.StreamReader(Sistema.f_timecontrol, System.Text.Encoding.Default, True)
                    Dim registro() As String
                    While (stream.EndOfStream = False)
                        registro = stream.ReadLine.Split("="c)
                        ' Keys and values are kept in two parallel lists with matching indexes,
                        ' which the removal below depends on.
                        reglas.Add(registro(0))
                        reglas_val.Add(registro(1))
                    End While
                End Using
            Catch ex As Exception
            End Try

            Try
                Dim existe As Integer = reglas.IndexOf(Me.M_ID)
                If (existe = -1) Then
                    reglas.Add(Me.M_ID)
                    reglas_val.Add(Me.T_TOTAL_ELEMENTO)
                Else
                    ' The old entry is removed and the updated one appended, so the latest
                    ' monitored id moves to the end of the file, e.g. "doom=150" becomes the last
                    ' line.
                    reglas.RemoveAt(existe)
                    reglas_val.RemoveAt(existe)
                    reglas.Add(Me.M_ID)
                    reglas_val.Add(Me.T_TOTAL_ELEMENTO)
                End If
            Catch ex As Exception
            End Try

            'Guardado

            Try
                Dim outline As StreamWriter
                ' The whole file is rewritten from the two lists rather than edited in place.
                outline = New StreamWriter(Sistema.f_timecontrol, False, System.Text.Encoding.Default)
                For x As Integer = 0 To reglas.Count - 1
                    outline.WriteLine(reglas(x).ToString + "=" + reglas_val(x).ToString)
                Next
                outline.Close()
            Catch ex As Exception
            End Try

        End If
        M_ID = ""
        T_ACTUAL_ELEMENTO = 0
        T_TOTAL_ELEMENTO = 0
    End Sub
    Private Sub tmonitorizacion_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmonitorizacion.Tick
        Dim encontrado As Boolean = False
        ' The timer is stopped during the process scan and restarted afterwards, which also
        ' restarts its interval.
        Me.tmonitorizacion.Enabled = False
        Try
            Dim vector As Process() = Process.GetProcesses()
            Dim P_ACTUAL As String
            For Each clase As Process In vector
                P_ACTUAL = clase.ProcessName.ToLower
                ' The match is a substring test on the lowercase process name, so id "doom" also
                ' matches a process named "doomlauncher".
                If P_ACTUAL.Contains(Me.M_ID) = True Then
                    encontrado = True
                    Exit For
                End If
            Next

        Catch ex As Exception
            encontrado = False
        End Try
        Me.tmonitorizacion.Enabled = True
        If encontrado = True Then
            ' The counter grows by one per tick with a match, so totals are counted in timer
            ' ticks, not in clock units.
            Me.T_ACTUAL_ELEMENTO = Me.T_ACTUAL_ELEMENTO + 1
        End If
    End Sub

    Public Sub cambiarModoExec()
        Dim usuario As Boolean = Me.goCFG.modoExec1.Checked
        Dim admin As Boolean = Me.goCFG.modoExec2.Checked

        ' NO_UPDATE stays True while this method changes the mode checkboxes below and is set back
        ' to False at the end.
        Me.goCFG.NO_UPDATE = True

        ' A stored admin password with user mode selected means leaving cyber mode; no stored
        ' password with admin mode selected means entering it.
        If (CIBER_ADM_PASS <> "" And usuario = True) Then
            If mybox(4, idioma.traducir("AVISO", False), idioma.traducir("Al cambiar el modo de ejecución deberás reiniciar el programa.", False) + vbCr + vbCr + idioma.traducir("¿Estas seguro de que deseas continuar?", False)) = True Then
                CIBER_ADM_PASS = ""
                Me.reiniciar()
            Else
                ' If the user declines, the selection is put back on admin mode.
                Me.goCFG.modoExec2.Checked = True
            End If
        ElseIf (CIBER_ADM_PASS = "" And admin = True) Then
            If mybox(4, idioma.traducir("AVISO", False), idioma.traducir("Al cambiar el modo de ejecución deberás reiniciar el programa.", False) + vbCr + vbCr + idioma.traducir("¿Estas seguro de que deseas continuar?", False)) = True Then
                Dim PANTALLA_PASS As New passBox(idioma.traducir("Modo CiberCafé", False), idioma.traducir("Introduce la contraseña deseada:", False))
                Dim PASS As String = ""
                ' The password dialog repeats until a non-empty password is accepted or it is
                ' closed without OK; only the huellaClave result is stored, not the typed text.
                While (PANTALLA_PASS.ShowDialog() = Windows.Forms.DialogResult.OK)
                    PASS = PANTALLA_PASS.pass.Text
                    If (PASS <> "") Then
                        CIBER_ADM_PASS = huellaClave(PASS)
                        Me.reiniciar()
                        Exit While
                    Else
                        mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("La contraseña proporcionada NO es valida, por favor introduce otra.", False))
                        PANTALLA_PASS.pass.Text = ""
                    End If
                End While
                ' An empty PASS here means the dialog was cancelled, so the selection goes back to
                ' user mode.
                If (PASS = "") Then
                    Me.goCFG.modoExec1.Checked = True
                End If
            Else
                Me.goCFG.modoExec1.Checked = True
            End If
        End If

        Me.goCFG.NO_UPDATE = False
    End Sub
    Public Sub desactivarModoCiber()
        Dim PANTALLA_PASS As New passBox(idioma.traducir("Modo CiberCafé", False), idioma.traducir("Introduce la contraseña de administración:", False))
        While (PANTALLA_PASS.ShowDialog() = Windows.Forms.DialogResult.OK)
            ' The part of the stored value before the first ":" is passed to huellaClave with the
            ' typed text, and the result must equal the whole stored value.
            If (huellaClave(PANTALLA_PASS.pass.Text, CIBER_ADM_PASS.Split(":")(0)) = Sistema.CIBER_ADM_PASS) Then
                ' A correct password followed by "no" ends the loop without any change.
                If mybox(4, idioma.traducir("AVISO", False), idioma.traducir("¿Deseas desactivar el modo de ejecución?", False) + vbCr + vbCr + idioma.traducir("Deberás reiniciar el programa.", False)) = True Then
                    CIBER_ADM_PASS = ""
                    Me.reiniciar()
                End If
                Exit While
            Else
                mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("La contraseña introducida es incorrecta.", False))
                PANTALLA_PASS.pass.Text = ""
            End If
        End While
    End Sub
    Public Sub evaluarModoCiber()
        ' With no admin password nothing is changed, so menus and buttons keep their current
        ' visibility; with one, the options menu and add/delete buttons are hidden and the cyber
        ' menu shown.
        If (CIBER_ADM_PASS <> "") Then
            Me.MENU_OPCS.Visible = False
            Me.MENU_CIBER.Visible = True
            Me.BTN_ADD_J1.Visible = False
            Me.BTN_ADD_J2.Visible = False
            Me.BTN_ADD_P1.Visible = False
            Me.BTN_ADD_P2.Visible = False
            Me.BTN_DEL1.Visible = False
            Me.BTN_DEL2.Visible = False
        End If
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        desactivarModoCiber()
    End Sub


    Private Sub EstadísticasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstadísticasToolStripMenuItem.Click
        btnStats()
    End Sub

    Private Sub verStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verStats.Click
        btnStats()
    End Sub

    Public Sub btnStats()
        ' Shows the chart when it is hidden and hides it when it is visible.
        If Me.goGRAFICO.Visible = True Then
            Call Me.ocultarStats()
        Else
            Me.cargarGraficoEstadistico()
        End If
    End Sub
    Public Sub ocultarStats()
        Me.goGRAFICO.Visible = False
        ' Puts back the button icon from istats0, the image shown when the chart is hidden.
        Me.verStats.Image = Me.istats0.Image
    End Sub
End Class
