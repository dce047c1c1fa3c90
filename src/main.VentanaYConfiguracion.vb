Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    'ESTA FUNCION DE AL PROGRAMA DE CAPACIDAD PARA SER ARRASTRADO A GOLPE DE RATON




    Private Sub arrastre_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, tituloPrograma.MouseDown, miniLogo.MouseDown
        Moviendose = True

    End Sub

    Private Sub arrastre_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, tituloPrograma.MouseUp, miniLogo.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, tituloPrograma.MouseMove, miniLogo.MouseMove
        MoveForm(e)
    End Sub
    Public Sub MoveForm(e As System.Windows.Forms.MouseEventArgs)

        Try
            If Moviendose Then
                If Not PrimerMov Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If

                Me.Location = New Point((e.X + Me.Location.X) - posicionInicialCursorX, (e.Y) + Me.Location.Y - posicionInicialCursorY)

            End If
        Catch ex As Exception

        End Try
    End Sub


    Public Sub reiniciar()
        guardarCfg()

        Me.nicon.Visible = False

        Me.tcontrol.Enabled = False
        Me.tfocus.Enabled = False

        Me.Opacity = 0
        Me.Visible = False
        Me.ShowInTaskbar = False

        Sistema.MakeBackup(False, True)

        Dim exe As String = Application.ExecutablePath

        Try
            Process.Start(exe)
        Catch ex As Exception
            mybox(Msg.err, traducir("ERROR", False), traducir("Se ha producido un error al reiniciar el programa.", False) _
                  & vbCr & vbCr & traducir("Deberás reiniciarlo manualmente, disculpa las molestias.", False))
        End Try
        End

    End Sub

    Public Sub salir()
        guardarCfg()
        TERMINAR_Monitorizacion()

        Me.nicon.Visible = False

        Me.tcontrol.Enabled = False
        Me.tfocus.Enabled = False
        Me.tmarquesina.Enabled = False
        Me.tmonitorizacion.Enabled = False
        Me.tPanelesExternos.Enabled = False

        Me.Opacity = 0
        Me.Visible = False
        Me.ShowInTaskbar = False

        If goCFG.BACKUP_AUTOMATICO.Checked Then Sistema.MakeBackup(False, True)

        End
    End Sub

    Public Sub salida()
        If mybox(4, traducir("AVISO", False), traducir("¿Deseas salir del programa?", False)) Then
            salir()
        End If
    End Sub


    Public Sub ocultar()

        ocultarGlobales()
        Me.Opacity = 0 'evitamos que se vea el formulario mientras detenemos los elementos 
        ShowInTaskbar = False
        setBajoConsumo(True) 'desactiva los timers y para Prometeo

        OCULTO = True
        Me.Visible = False
        If evalInicioWin() Then Exit Sub
        If goCFG.MOSTRAR_GLOBO.Checked Then
            nicon.ShowBalloonTip(12000, "Prometeo - " & traducir("Información", False), _
                   traducir("El programa continua ejecutándose en segundo plano, para restaurar la ventana del programa haz doble clic en este icono.", False), ToolTipIcon.Info)
        End If
    End Sub

    Public Sub mostrar()
        Me.Opacity = 1
        ShowInTaskbar = True
        setBajoConsumo(False) 'reactiva los timers y para Prometeo
        CANCELAR_MONITORIZACION = True

        OCULTO = False
        Me.Visible = True
    End Sub

    Private Sub btnMin_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMin.MouseClick
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMax.MouseClick
        MaximizarNormalizar()
    End Sub
    Private Sub pmenu1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDoubleClick
        MaximizarNormalizar()
    End Sub
    Public Function getMaximizado() As Boolean
        Return MAXIMIZADO
    End Function

    Public Function setMaximizado(estado As Boolean) As Boolean
        MAXIMIZADO = estado
    End Function

    Public Sub MaximizarNormalizar()
        If getMaximizado() Then
            normalizar()
        Else
            maximizar()
        End If
    End Sub

    Public Sub normalizar()
        Me.Opacity = 1
        Me.ShowInTaskbar = True
        Me.Width = Me.MinimumSize.Width
        Me.Height = Me.MinimumSize.Height
        Me.CenterToScreen()

        ' antes de salir usa las siguientes instrucciones
        setMaximizado(False)
    End Sub
    Public Sub maximizar()
        Me.Opacity = 1
        Me.ShowInTaskbar = True
        Me.CenterToScreen()
        Me.Width = My.Computer.Screen.WorkingArea.Width
        Me.Height = My.Computer.Screen.WorkingArea.Height
        Me.Location = New Point(0, 0)
        ' antes de salir usa las siguientes instrucciones
        setMaximizado(True)
    End Sub

    Private Sub btnCls_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick

        ocultar()
    End Sub
    Private Sub btnMenu_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        AcercaDe()
    End Sub
    Private Sub btnMin_MouseEnter(sender As Object, e As System.EventArgs) Handles btnMin.MouseEnter
        btnMin.BackgroundImage = imin1.BackgroundImage
    End Sub
    Private Sub btnMax_MouseEnter(sender As Object, e As System.EventArgs) Handles btnMax.MouseEnter
        btnMax.BackgroundImage = imax1.BackgroundImage
    End Sub
    Private Sub btncls_MouseEnter(sender As Object, e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btnMin_Mouseleave(sender As Object, e As System.EventArgs) Handles btnMin.MouseLeave
        btnMin.BackgroundImage = imin0.BackgroundImage
    End Sub
    Private Sub btnMax_Mouseleave(sender As Object, e As System.EventArgs) Handles btnMax.MouseLeave
        btnMax.BackgroundImage = imax0.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(sender As Object, e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Private Sub main_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

        ACTIVO = True


        If getBajoConsumo() Then
            tcontrol.Enabled = False
            tmarquesina.Enabled = False
            tfocus.Enabled = False
        Else
            tcontrol.Enabled = True
            tfocus.Enabled = True
        End If

    End Sub

    Private Sub main_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        ACTIVO = False


        If getBajoConsumo() Then
            tcontrol.Enabled = False
            tmarquesina.Enabled = False
            tfocus.Enabled = False
        Else
            tcontrol.Enabled = True
            tfocus.Enabled = True
        End If

    End Sub

    Private Sub main_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If OCULTO Then e.Cancel = True
    End Sub

    Public Sub registrarPrograma(avisar As Boolean)
        If Not Activacion.evaluarLicencia("") Then
            Dim a = New avisoLic
            a.ShowDialog()
        Else
            If avisar Then
                mybox(Msg.information, traducir("LICENCIA CORRECTA", False), traducir("El programa ya ha sido activado en este equipo.", False))
            End If
        End If
    End Sub
    Public Sub navHide()
        If conectado() Then
            Try
                wbhide.Navigate(Sistema.webPrograma)

            Catch ex As Exception
            End Try
        End If
    End Sub
    ' Mono raises Load again each time ShowInTaskbar changes on a shown form (ocultar, mostrar...):
    ' the start-up runs only the first time.
    Private cargado As Boolean = False
    Private Sub main_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If cargado Then Exit Sub
        cargado = True

        navHide()

        If conectado() Then
            Try
                wbhide.Navigate(Sistema.webPrograma)

            Catch ex As Exception
            End Try
        End If


        nicon.Visible = True
        cargaInicial()
        registrarPrograma(False)
        buscarActualizaciones(False)

        cargarCfg()
        goGRAFICO.inicializar_piechart()
        generarCaratulaND()
        ' Mono shows a form hidden in its Load once Load returns, and Opacity 0 doesn't hide it there.
        If OCULTO Then BeginInvoke(New MethodInvoker(AddressOf Hide))
    End Sub

    Public Sub cargaInicial()
        Me.tPanelesExternos.Enabled = True
        mostrarBuscador()

        Dim modoDesarrollo As String = ""

        If Sistema.modoDesarrollador() Then
            modoDesarrollo = " - " & traducir("Modo Desarrollador", False)
        Else
            modoDesarrollo = ""
        End If

        If (1.2D).ToString.Length = 1 Then
            tituloPrograma.Text = "Prometeo " & 1.2D & ".0" & modoDesarrollo
        Else
            tituloPrograma.Text = "Prometeo " & (1.2D).ToString.Replace(",", ".") & modoDesarrollo
        End If
        While contInt < 100

            Application.DoEvents()
            contInt += 1

        End While

        If contInt >= 100 Then
            If evalInicioWin() Then
                ocultar()
            Else
                normalizar()
            End If

        End If
    End Sub

    Public Sub cargarListaGeneros()
        filtroActivado = False
        Sistema.cargarListaGeneros(lista_generos0, True, True, 0)
        lista_generos0.SelectedIndex = 0
        filtroActivado = True
    End Sub

    Private Sub EditorDeGénerosToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles EditorDeGénerosToolStripMenuItem.Click
        ocultarGlobales()
        If mostrarEditorGeneros() Then
            cargarListaGeneros()
            cargarJuegosProgramas()

        End If
    End Sub


    Public Function evalInicioWin() As Boolean
        Dim Inicio As Boolean = False
        Try
            For Each s As String In My.Application.CommandLineArgs
                If s.ToLower = "-win" Then Inicio = True : Exit For
            Next
        Catch ex As Exception

        End Try
        INICIO_WINDOWS = Inicio

        Return Inicio
    End Function


    Public Sub cargarCfg()

        Dim estadoShortCuts As Boolean
        tcontrol.Enabled = True
        tfocus.Enabled = True

        Sistema.crearDirs()

        cargarListaGeneros()


        pVisorLista.Dock = DockStyle.Fill
        pVisorLista.BringToFront()

        estadoShortCuts = shortcuts_Verificar(goCFG.OPC_Shortcut1.Checked, goCFG.OPC_Shortcut2.Checked, goCFG.OPC_Shortcut3.Checked)


        If Not estadoShortCuts Then
            goCFG.OPC_Shortcut1.Enabled = False
            goCFG.OPC_Shortcut2.Enabled = False
            goCFG.OPC_Shortcut3.Enabled = False

        End If

        'ESPECIAL ATENCIÓN A ESTA PARTE DEL CÓDIGO, LA USO COMO USUARIO Y COMO ADMIN PARA ACEPTAR LAS ESTRUCTURAS DIFERENTES
        'DECLARAR OBJ() COMO STRING() , USO ESTA ESTRUCTURA PARA LA VERSION RELEASE Y RED( USO OBJ() ) ASÍ PUEDO GUARDAR DATOS DE TUPLAS DISTINTOS
        'NUNCA, NUNCA CAMBIAR EL CONTENIDO DE LAS LÍNEAS DEL ARCHIVO POR LAS QUE LO USO EN SERVER.. ESTO SE DEBERÍA QUEDAR ASÍ

        Dim oReaderCfg As IO.StreamReader = Nothing
        Try
            oReaderCfg = New IO.StreamReader(Sistema.f_cfg, System.Text.Encoding.Default, True)

            oReaderCfg.ReadLine() '1
            oReaderCfg.ReadLine() '2
            oReaderCfg.ReadLine() '3

            Dim line As String
            Dim lineOrig As String
            Dim obj() As String

            Dim estado_ini As String
            Dim path_steamdata As String
            Dim PASS As String

            While Not oReaderCfg.EndOfStream
                lineOrig = oReaderCfg.ReadLine
                line = lineOrig.ToLower
                obj = line.Split("=")
                Select Case obj(0) '1
                    Case "typeview"
                        If obj(1) = "list" Then
                            modoLista.Checked = True
                            modoParrilla.Checked = False
                        Else
                            modoLista.Checked = False
                            modoParrilla.Checked = True
                        End If
                    Case "typedata"
                        If obj(1) = "games" Then
                            fileDATOS = f_juegos
                        Else
                            fileDATOS = f_programas
                        End If
                    Case "windowstate"
                        estado_ini = obj(1)
                        If Not evalInicioWin() Then
                            If estado_ini = "normal" Then
                                If Not INICIO_WINDOWS Then normalizar()
                            Else
                                If Not INICIO_WINDOWS Then maximizar()
                            End If
                        End If

                    Case "user"
                        SERVER_USER = lineOrig.Substring(lineOrig.IndexOf("=") + 1)
                    Case "pass"
                        SERVER_PASS = lineOrig.Substring(lineOrig.IndexOf("=") + 1)
                    Case "sizegrid"
                        LAST_ZOOM = CInt(obj(1))
                    Case "steampath"
                        f_steam = obj(1)
                        path_steamdata = Path.GetFileName(f_steam).ToLower
                        If Not My.Computer.FileSystem.FileExists(f_steam) Or _
                            Not path_steamdata = "steam.exe" Then
                            f_steam = ""
                        End If
                    Case "timecontrol"
                        If obj(1) = "enabled" Then goCFG.MONITORIZACION_ACTIVADA.Checked = True Else goCFG.MONITORIZACION_ACTIVADA.Checked = False
                    Case "controlvector"
                        ' Se guarda la huella de la contraseña ("sal:huella"). Un fichero anterior la
                        ' guarda cifrada con DES (hexadecimal, sin ":"): se descifra y se toma su huella.
                        PASS = obj(1)
                        If PASS <> "" And Not PASS.Contains(":") Then
                            PASS = DES.CicloDesencriptar(PASS, "www.vendor.example", 1)
                            If PASS <> "" Then PASS = huellaClave(PASS)
                        End If
                        CIBER_ADM_PASS = PASS
                    Case "autobackup"
                        If obj(1) = "enabled" Then goCFG.BACKUP_AUTOMATICO.Checked = True Else goCFG.BACKUP_AUTOMATICO.Checked = False
                    Case "autohideprogram"
                        If obj(1) = "enabled" Then goCFG.OCULTAR_AUTOMATICAMENTE.Checked = True Else goCFG.OCULTAR_AUTOMATICAMENTE.Checked = False
                    Case "showinfoicon"
                        If obj(1) = "enabled" Then goCFG.MOSTRAR_GLOBO.Checked = True Else goCFG.MOSTRAR_GLOBO.Checked = False
                    Case "showfastfiltre"
                        If obj(1) = "enabled" Then btnVerFiltro.Checked = True Else btnVerFiltro.Checked = False
                        mostrarBuscador()

                End Select
            End While
            oReaderCfg.Close()

            If LAST_ZOOM > 6 Then
                LAST_ZOOM = 6
            ElseIf LAST_ZOOM <= 1 Then
                LAST_ZOOM = 1
            End If

        Catch ex As Exception
            If oReaderCfg IsNot Nothing Then oReaderCfg.Close()

            If goCFG.OPC_Shortcut1.Enabled Then
                goCFG.OPC_Shortcut1.Checked = True
                goCFG.OPC_Shortcut2.Checked = True
                shortcuts_Escritorio(goCFG.OPC_Shortcut1.Checked)
                shortcuts_InicioRapido(goCFG.OPC_Shortcut2.Checked)
            End If


            modoLista.Checked = True
            modoParrilla.Checked = False
            fileDATOS = f_juegos
            SERVER_USER = ""
            SERVER_PASS = ""
            LAST_ZOOM = 3

            goCFG.MONITORIZACION_ACTIVADA.Checked = True

            goCFG.BACKUP_AUTOMATICO.Checked = True
            goCFG.OCULTAR_AUTOMATICAMENTE.Checked = True
            goCFG.MOSTRAR_GLOBO.Checked = True

            f_steam = getSteamDefFile()
            CIBER_ADM_PASS = ""
            btnVerFiltro.Checked = True

            If Not My.Computer.FileSystem.FileExists(f_steam) Then f_steam = ""
        End Try
        If fileDATOS = "" Then fileDATOS = f_juegos 'VUELTA A LA NORMALIDAD
        If SERVER_USER = "" Or SERVER_PASS = "" Then
            SERVER_USER = ""
            SERVER_PASS = ""
        End If
        If CIBER_ADM_PASS = "" Then
            goCFG.modoExec1.Checked = True
            goCFG.modoExec2.Checked = False
        Else
            goCFG.modoExec1.Checked = False
            goCFG.modoExec2.Checked = True
        End If
        evaluarModoCiber()

        cargarJuegosProgramas()
    End Sub

    Public Sub guardarCfg()
        Try
            Dim oWriteCfg = New IO.StreamWriter(f_cfg, False, System.Text.Encoding.Default)

            oWriteCfg.WriteLine("***************************************************")
            oWriteCfg.WriteLine("PROMETEO - ARCHIVO DE CONFIGURACIÓN")
            oWriteCfg.WriteLine("***************************************************")
            oWriteCfg.WriteLine("SteamPath=" & f_steam)
            oWriteCfg.WriteLine("SizeGrid=" & LAST_ZOOM)
            oWriteCfg.WriteLine("User=" & SERVER_USER)
            oWriteCfg.WriteLine("Pass=" & SERVER_PASS)

            If modoLista.Checked Then
                oWriteCfg.WriteLine("TypeView=List")
            Else
                oWriteCfg.WriteLine("TypeView=Grid")
            End If
            If Path.GetFileNameWithoutExtension(fileDATOS) = "games" Then
                oWriteCfg.WriteLine("TypeData=Games")
            Else
                oWriteCfg.WriteLine("TypeData=Programs")
            End If
            If Not getMaximizado() Then
                oWriteCfg.WriteLine("WindowState=Normal")
            Else
                oWriteCfg.WriteLine("WindowState=Maximized")
            End If
            If goCFG.MONITORIZACION_ACTIVADA.Checked Then
                oWriteCfg.WriteLine("TimeControl=Enabled")
            Else
                oWriteCfg.WriteLine("TimeControl=Disabled")
            End If
            oWriteCfg.WriteLine("ControlVector=" & CIBER_ADM_PASS)

            If goCFG.OCULTAR_AUTOMATICAMENTE.Checked Then
                oWriteCfg.WriteLine("AutoHideProgram=Enabled")
            Else
                oWriteCfg.WriteLine("AutoHideProgram=Disabled")
            End If

            If goCFG.BACKUP_AUTOMATICO.Checked Then
                oWriteCfg.WriteLine("AutoBackUp=Enabled")
            Else
                oWriteCfg.WriteLine("AutoBackUp=Disabled")
            End If

            If goCFG.MOSTRAR_GLOBO.Checked Then
                oWriteCfg.WriteLine("ShowInfoIcon=Enabled")
            Else
                oWriteCfg.WriteLine("ShowInfoIcon=Disabled")
            End If

            If btnVerFiltro.Checked Then
                oWriteCfg.WriteLine("ShowFastFiltre=Enabled")
            Else
                oWriteCfg.WriteLine("ShowFastFiltre=Disabled")
            End If


            oWriteCfg.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SalirDelProgramaToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SalirDelProgramaToolStripMenuItem.Click
        salida()
    End Sub

    Private Sub AñadirUnJuegoToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles BTN_ADD_J1.Click
        addJuegoPrograma("juego")
    End Sub

    Private Sub BTN_ADD_P1_Click(sender As Object, e As System.EventArgs) Handles BTN_ADD_P1.Click
        addJuegoPrograma("programa")
    End Sub

    Public Function LimiteAlcanzado(avisar As Boolean) As Boolean
        Dim elemento As String = ""
        If fileDATOS = f_juegos Then elemento = "J" Else elemento = "P"
        If elemento = "J" And modoProgramas.Checked Or elemento = "P" And modoJuegos.Checked Then
            Return False
        End If

        If Not Activacion.getEstadoLicencia Then

            Dim res As Boolean = False
            If modoParrilla.Checked Then
                res = maximoAlcanzado(VisorParrilla)
            Else
                res = maximoAlcanzado(VisorLista)
            End If

            If res Then 'cuidado con la condición, si NO es PREMIUM HAZ X
                If avisar Then
                    mybox(3, traducir("LIMITE ALCANZADO", False), traducir("La versión NO registrada NO permite agregar más elementos, debes registrar el programa antes de continuar.", False))
                End If
                Return True
            End If
        End If
        Return False

    End Function

End Class
