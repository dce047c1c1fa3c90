Public Class disponibles

    Public ULTIMA_IMAGEN As String = ""
    Public ULTIMA_IMAGEN1 As String = ""
    Public ULTIMA_IMAGEN2 As String = ""
    Public ULTIMA_IMAGEN3 As String = ""
    Public ULTIMA_IMAGEN4 As String = ""
    Public SELECCIONADO As String = ""
    Public FALLO_IMAGEN As Boolean = False

    Public TERMINADO As Boolean = False

    Private SELECCION_ACTIVA As Boolean = True
    Private SERVER_ADDRESS As String = ""
    Private resultadosActivo As Boolean = False
    Private filtradosActivo As Boolean = False
    Public TITULO_ACTUAL As String = ""

#Region "Mover"
    Public BUSQ_DESCONECTADA As Boolean = False
    Private Moviendose As Boolean = False
    Private PrimerMov As Boolean = False
    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0

    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown, Label2.MouseDown, Label3.MouseDown
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp, Label2.MouseUp, Label3.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove, Label2.MouseMove, Label3.MouseMove
        MoveForm(e)
    End Sub

    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                Me.Location = New Point((e.X + Me.Location.X) - posicionInicialCursorX, (e.Y + Me.Location.Y) - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

    Public Sub cerrar()
        TERMINADO = True
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub

    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Public Sub cargarEstilosDisponibles()

        Try

            Dim mAssembly As Reflection.Assembly = Reflection.Assembly.LoadFrom(f_serverComm)
            Dim mObject As Object = mAssembly.CreateInstance("PhoenixServerComm.ServerAccess")

            ' cargamos los estilos disponibles
            Dim estilos As ArrayList = mObject.getEstilosDisponibles()

            estiloCaratula.Items.Clear()

            For i As Integer = 0 To estilos.Count - 1

                estiloCaratula.Items.Add(estilos.Item(i))

            Next
        Catch ex As Exception
        End Try

        Try
            Dim mAssembly As Reflection.Assembly = Reflection.Assembly.LoadFrom(f_serverComm)
            Dim mObject As Object = mAssembly.CreateInstance("PhoenixServerComm.ServerAccess")
            SERVER_ADDRESS = mObject.getCurrentServerAddress()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub disponibles_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If My.Computer.Keyboard.CapsLock = True And My.Computer.Keyboard.CtrlKeyDown = True Then
            btnRequest.Visible = True
        Else
            btnRequest.Visible = False
        End If

        cargarEstilosDisponibles()


        If Activacion.evaluarLicencia("") = True Then
            estiloCaratula.Enabled = True
            AvisoNoRegistrado.Visible = False
            p1.Height = 10
        Else
            estiloCaratula.Enabled = False
            AvisoNoRegistrado.Visible = True
            p1.Height = 45
        End If

        cargarListaServer(False)

        SELECCION_ACTIVA = False
        estiloCaratula.SelectedIndex = 0
        SELECCION_ACTIVA = True

        TERMINADO = False
        tcontrol.Enabled = True


    End Sub


    Public Function getFileFromserver(ByVal id As String, ByVal rutaFinal As String) As Boolean
        Dim ok As Boolean = False

        Try

            My.Computer.FileSystem.CreateDirectory(IO.Path.GetDirectoryName(rutaFinal))

            ' descargamos el fichero del servidor al equipo
            If ESTILO = "" Then ESTILO = Sistema.getEstilo("")

            Dim fd As String = SERVER_ADDRESS & ESTILO & "/" & id & ".png"

            Dim myDialog As New myDownloadDialog(fd, rutaFinal, True, True, True)

            If myDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ok = True
            Else : ok = False
            End If


        Catch myex As Exception

            Try
                My.Computer.FileSystem.DeleteFile(rutaFinal)
            Catch ex As Exception
            End Try

            ok = False


        End Try

        Return ok

    End Function

    Function cargarListaServer(ByVal forzar As Boolean) As Boolean

        cargarListaServer = False

inicio:
        Try

            ' comprobamos que tengamos conexión con la red
            If My.Computer.Network.IsAvailable = False Then
                mybox(Msg.err, idioma.traducir("NO CONECTADO", False), idioma.traducir("Imposible acceder al servidor, no hay acceso a la red.", False))
                Exit Function
            End If

            If estiloCaratula.SelectedIndex = -1 Then
                SELECCION_ACTIVA = False
                estiloCaratula.SelectedIndex = 0
                SELECCION_ACTIVA = True
                GoTo inicio
            End If


            Try

                Dim mAssembly As Reflection.Assembly = Reflection.Assembly.LoadFrom(f_serverComm)
                Dim mObject As Object = mAssembly.CreateInstance("PhoenixServerComm.ServerAccess")
                mObject.cambiarEstilo(estiloCaratula.SelectedIndex, ESTILO, f_servidor, s_servidor)
            Catch ex As Exception
            End Try

            cambiarDirs()

            Try
                Dim fechaAlt As Date = My.Computer.FileSystem.GetFileInfo(f_servidor).LastWriteTime
                Dim fechaAct As Date = Date.Now

                If DateDiff(DateInterval.Day, fechaAlt, fechaAct) >= 3 Then
                    forzar = True
                End If

            Catch ex As Exception
            End Try

            ' en caso de que no este el fichero actualizado lo descargamos
            If My.Computer.FileSystem.FileExists(f_servidor) = False Or forzar = True Then
                Try
                    Dim myDialog As New myDownloadDialog(s_servidor, f_servidor, True, True, True)
                    If myDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Else
                    End If
                Catch ex As Exception

                End Try


            End If


            Try
                ' cargamos el listado del servidor
                resultados.Items.Clear()

                Dim linea As String = ""
                Dim separador As String = "·"
                Dim strReader As IO.StreamReader = New IO.StreamReader(f_servidor, System.Text.Encoding.Default, True)
                Dim origin As String = strReader.ReadToEnd()
                strReader.Close()

                Dim filetmp As String = My.Computer.FileSystem.GetTempFileName
                Dim myWriter As New IO.StreamWriter(filetmp, False, System.Text.Encoding.Default)
                Dim DataOutput As String = DES.CicloDesencriptar(origin, "YOUR_DECRYPTION_KEY", 1)
                myWriter.Write(DataOutput)
                myWriter.Close()

                Dim sr As New IO.StreamReader(filetmp, System.Text.Encoding.Default, True)

                Do While Not sr.EndOfStream
                    linea = sr.ReadLine
                    linea = linea.Replace("[", separador).Replace("] ", separador)

                    Dim dat As String() = linea.Split(CChar(separador))

                    If dat.Length >= 3 Then
                        resultados.Items.Add(dat(2))
                    End If
                Loop

                sr.Close()

            Catch ex As Exception
            End Try


        Catch myex As Exception

        End Try

        If resultados.Items.Count = 0 Then

            If My.Computer.FileSystem.FileExists(f_servidor) Then
                Try
                    My.Computer.FileSystem.DeleteFile(f_servidor)
                Catch ex As Exception
                End Try
            End If

            mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Imposible acceder a los datos del servidor en este momento, por favor intentalo de nuevo más tarde.", False))

            Return False
        Else
            Return True
        End If

    End Function


    Private Sub busqueda_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles busqueda.KeyDown
        TERMINADO = False
    End Sub

    Private Sub busqueda_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles busqueda.TextChanged
        If BUSQ_DESCONECTADA = False Then
            buscar()
        End If
    End Sub

    Function buscar(Optional ByVal BUSCAR_ESTO As String = "") As Boolean
        TERMINADO = False
        btnRequest.Enabled = False

        If BUSCAR_ESTO = "" Then BUSCAR_ESTO = busqueda.Text

        Try

            If BUSCAR_ESTO = "" Then

                filtrados.Items.Clear()

            Else

                filtrados.Items.Clear()

                Dim i2 As Integer = 0

                Do While i2 < resultados.Items.Count

                    If BUSCAR_ESTO = "" Then TERMINADO = True
                    If TERMINADO = True Then Exit Do

                    If i2 Mod 10 = 0 Then
                        Dim prc As Integer = CInt((i2 * 100) / resultados.Items.Count)
                        aviso.Text = idioma.traducir("Buscando (", False) & prc & "%).."
                        paviso.BackgroundImage = i1.Image
                        paviso.BackgroundImageLayout = ImageLayout.Stretch
                        Application.DoEvents()
                        Threading.Thread.Sleep(1)
                    End If

                    Dim a As String = BUSCAR_ESTO
                    Dim b As String = resultados.Items.Item(i2).ToString

                    If bExacta.Checked = False Then


                        If b.ToLower.Contains(a.ToLower) = True Then

                            If filtrados.Items.Contains(b) = False Then
                                filtrados.Items.Add(b)
                            End If

                        End If


                    Else

                        ' comparacion exacta
                        If b.ToLower = a.ToLower Then

                            If filtrados.Items.Contains(b) = False Then
                                filtrados.Items.Add(b)
                            End If

                        End If

                    End If

                    i2 += 1

                Loop

                TERMINADO = True

                filtrados.Sorted = True

            End If

        Catch myex As Exception
        End Try

        evalAviso()


        If filtrados.Items.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    Sub evalAviso()

        If busqueda.Text = "" Then
            aviso.Text = idioma.traducir("Escribe un título para comenzar la búsqueda.", False)
            paviso.BackgroundImage = i1.Image
            paviso.BackgroundImageLayout = ImageLayout.Stretch
            btnRequest.Enabled = False
            Exit Sub
        End If

        If filtrados.Items.Count = 0 Then
            aviso.Text = idioma.traducir("No se ha encontrado ningún resultado.)", False)
            paviso.BackgroundImage = i0.Image
            paviso.BackgroundImageLayout = ImageLayout.Stretch
        Else

            If filtrados.Items.Count = 1 Then
                aviso.Text = idioma.traducir("Se ha encontrado 1 resultado.", False)
            Else
                aviso.Text = idioma.traducir("Se han encontrado ", False) & filtrados.Items.Count & idioma.traducir(" resultados.", False)
            End If

            paviso.BackgroundImage = i2.Image
            paviso.BackgroundImageLayout = ImageLayout.Stretch
        End If

        If busqueda.Text <> "" Then btnRequest.Enabled = True Else btnRequest.Enabled = False

    End Sub

    Sub evalSeleccionado()
        If resultados.SelectedIndex <> -1 Then
            SELECCIONADO = resultados.Text
        Else
            If filtrados.SelectedIndex <> -1 Then
                SELECCIONADO = filtrados.Text
            Else
                SELECCIONADO = ""
            End If
        End If
    End Sub

    Private Sub btnSeleccionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeleccionar.Click

        evalSeleccionado()

        If SELECCIONADO = "" Or FALLO_IMAGEN = True Then

            If SELECCIONADO = "" Then
                mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Debes seleccionar un título antes de continuar.", False))
            Else
                mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("La imagen seleccionada no esta disponible en este momento.", False))
            End If
            Exit Sub
        End If

        TERMINADO = True

        Sistema.cambiarDirs()

        Dim imagen As String = LCK(SELECCIONADO)
        ULTIMA_IMAGEN = d_posibles & imagen & ".png"

        If My.Computer.FileSystem.FileExists(ULTIMA_IMAGEN) Then

            Try
                iAUX.Load(ULTIMA_IMAGEN.Replace("\", IO.Path.DirectorySeparatorChar))
                FALLO_IMAGEN = False
            Catch ex As Exception
                GoTo descargar
            End Try

            GoTo terminar

        End If

descargar:

        If getFileFromserver(imagen, ULTIMA_IMAGEN) Then

            Try
                iAUX.Load(ULTIMA_IMAGEN.Replace("\", IO.Path.DirectorySeparatorChar))
                FALLO_IMAGEN = False
            Catch ex As Exception
                iAUX.Image = iPreviewND.Image
                FALLO_IMAGEN = True
            End Try

        Else

            iAUX.Image = iPreviewND.Image
            FALLO_IMAGEN = True

        End If

terminar:

        Me.DialogResult = Windows.Forms.DialogResult.OK


    End Sub

    Private Sub resultados_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles resultados.MouseEnter
        resultadosActivo = True
    End Sub

    Private Sub resultados_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles resultados.MouseLeave
        resultadosActivo = False
    End Sub

    Private Sub filtrados_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles filtrados.MouseEnter
        filtradosActivo = True
    End Sub

    Private Sub filtrados_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles filtrados.MouseLeave
        filtradosActivo = False
    End Sub

    Private Sub resultados_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles resultados.SelectedIndexChanged
        If resultados.SelectedIndex <> -1 Then
            filtrados.SelectedIndex = -1
            verPreview()
        End If


    End Sub

    Private Sub filtrados_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles filtrados.SelectedIndexChanged
        If filtrados.SelectedIndex <> -1 Then
            resultados.SelectedIndex = -1
            verPreview()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        busqueda.Text = ""
    End Sub

    Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
        If resultados.Items.Count > 0 And resultadosActivo = True Then
            resultados.Focus()
        Else
            If filtrados.Items.Count > 0 And filtradosActivo = True Then
                filtrados.Focus()
            End If
        End If

        If kControl = 1 And busqueda.Text <> "" Then
            tcontrol.Enabled = False
            buscar()
            tcontrol.Enabled = True
        End If

        If kControl < 2 Then
            kControl += 1
        End If

    End Sub

    Dim kControl As Integer = 0

    Private Sub previewON_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles previewON.CheckedChanged
        If previewON.Checked = False Then
            previewCaratula.Image = iPreviewND.Image
        End If
    End Sub

    Public Sub verPreview()
        evalSeleccionado()

        If SELECCIONADO = "" Or previewON.Checked = False Then
            previewCaratula.Image = iPreviewND.Image
        Else
            Dim clave As String = LCK(SELECCIONADO)

            Sistema.cambiarDirs()
            ULTIMA_IMAGEN = d_posibles & clave & ".png"

            If My.Computer.FileSystem.FileExists(ULTIMA_IMAGEN) Then
                Try
                    previewCaratula.Load(ULTIMA_IMAGEN.Replace("\", IO.Path.DirectorySeparatorChar))
                    FALLO_IMAGEN = False
                Catch ex As Exception

                    Try
                        My.Computer.FileSystem.DeleteFile(ULTIMA_IMAGEN)
                    Catch ex2 As Exception
                    End Try

                    GoTo descargar
                End Try
            Else

descargar:

                If getFileFromserver(clave, ULTIMA_IMAGEN) = True Then

                    Try
                        previewCaratula.Load(ULTIMA_IMAGEN.Replace("\", IO.Path.DirectorySeparatorChar))
                        FALLO_IMAGEN = False
                    Catch ex As Exception
                        previewCaratula.Image = iPreviewND.Image
                        FALLO_IMAGEN = True
                    End Try

                Else

                    previewCaratula.Image = iPreviewND.Image
                    FALLO_IMAGEN = True

                End If

            End If

        End If

    End Sub

    Private Sub bExacta_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bExacta.CheckedChanged
        buscar()
    End Sub

    Private Sub estiloCaratula_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles estiloCaratula.MouseClick
        SELECCION_ACTIVA = True
    End Sub

    Private Sub estiloCaratula_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles estiloCaratula.MouseEnter
        SELECCION_ACTIVA = True
    End Sub

    Private Sub estiloCaratula_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles estiloCaratula.SelectedIndexChanged
        If SELECCION_ACTIVA = True Then
            cargarListaServer(My.Computer.Keyboard.CtrlKeyDown)
            buscar()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        busqueda.Text = TITULO_ACTUAL
    End Sub

    Private Sub btnRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequest.Click
        solicitarCaratula()
    End Sub

    Public Sub solicitarCaratula()

        Me.Enabled = False

        If Activacion.getEstadoLicencia() = True Then

            If existeSolicitudCaratula(busqueda.Text) = False Then

                Dim a As Boolean = MsgBox("¿Deseas realizar una solicitud del título actual?" & vbCr & vbCr & _
                                       "[" & busqueda.Text & "]" & vbCr & vbCr & _
                                       "Si la solicitud se realiza con éxito intentaremos buscar una imágen para el título indicado y en caso de existir será incluida en el servidor." & vbCr & vbCr & _
                                       "Las solicitudes son revisadas cada semana, salvo excepciones (vacaciones, días festivos etc..), podrás consultar las nuevas incorporaciones a través del menú 'Ayuda >> Últimas imágenes añadidas..' de la ventana principal.", MsgBoxStyle.YesNo, "Aviso") = MsgBoxResult.Yes

                If a = True Then

                    Dim idenMaquina As String = My.Computer.Name.ToString.Replace("\", "") & "@" & My.User.Name.ToString.Replace("\", "")

                    Dim ass As String = "Solicitud: " & busqueda.Text & " [" & estiloCaratula.Text & "]"

                    Dim msg As String = "Título: " & busqueda.Text & vbCr & _
                                        "Estilo (Preferente): " & estiloCaratula.Text & vbCr & _
                                        "Usuario: " & idenMaquina & vbCr & _
                                        "Fecha: " & getFecha(".") & "-" & getHora(":")

                    Dim error2 As String = email.enviarCorreo(ass, msg)

                    If error2 = "" Then
                        mybox(Prometeo.Msg.information, "TERMINADO", "Se ha enviado una solicitud a 'Estudio Lumen' para incluir una imagen del siguiente título:" & vbCr & vbCr & busqueda.Text)
                        añadirSolicitudCaratula(busqueda.Text)
                    Else
                        criticalError()
                        MostrarExcepcion(error2)
                    End If

                End If


            Else
                mybox(Msg.err, "ERROR", "Ya se ha realizado una solicitud para el título actual.")
            End If

        Else

            MostrarAvisoNoRegistrado()

        End If


        Me.Enabled = True

    End Sub

End Class
