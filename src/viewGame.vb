Public Class viewGame
    'consigue el foco si se mueve this
    Private Moviendose As Boolean = False
    Private PrimerMov As Boolean = False
    ''' <summary>
    ''' Grab point relative to the control under the cursor, captured once per drag.
    ''' </summary>
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0
    Public FILE_TO_PLAY As String = ""
    Public tipoElemento As String = ""
    'espacio para mover ventana con el cursoro
    Private Sub arrastre_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown
        Moviendose = True
    End Sub
    Private Sub arrastre_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove
        MoveForm(e)
    End Sub
    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                If Not PrimerMov Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e.X is relative to a control that moves with the form, so the form shifts by the
                ' cursor's distance from the grab point: grabbed at X=10 with the form at 200, a
                ' move to X=15 puts the form at 205, and the cursor is at 10 again.
                Me.Location = New Point((e.X + Me.Location.X) - posicionInicialCursorX, (e.Y + Me.Location.Y) - posicionInicialCursorY)
            End If
        Catch ex As Exception
            MostrarExcepcion(ex.Message)
        End Try
    End Sub

    Public Sub cerrarFichaJuego()
        ' When shown with ShowDialog, setting DialogResult closes the form; Cancel tells the
        ' caller nothing was launched.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    'boton para cerrar
    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrarFichaJuego()
    End Sub

    'cambiar imagen en btn cls mouse enter
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Public Sub cambiarIdioma()
        With launcher1
            traducir(.Text, False)
        End With
        With launcher2
            traducir(.Text, False)
        End With
    End Sub

    Private Sub btnConfig_Click(sender As System.Object, e As System.EventArgs) Handles btnConfig.Click, icoSteam.Click
        'para configurar este archivo
        If FILE_TO_PLAY <> "" Then
            ' The request is recorded only when a file is set, but the form closes with Cancel
            ' either way.
            SOLICITUD_CONFIGURAR = FILE_TO_PLAY
        End If
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Public Sub accionPlay()
        'Comprobar si es un archivo != NULL o steam://
        Dim PARAM As String = GET_PARAMETROS(titulo.Text)
        ' The stored parameter string is looked up by the displayed title, and a literal NULL in
        ' any case means no arguments.
        If PARAM.ToUpper = "NULL" Then
            PARAM = ""
        End If
        If My.Computer.FileSystem.FileExists(FILE_TO_PLAY) Or FILE_TO_PLAY.ToLower.StartsWith("steam://") Then
            Try
                If FILE_TO_PLAY.ToLower.StartsWith("steam://") Then
                    'Ejecutar Steam
                    abrirRuta(FILE_TO_PLAY)
                Else
                    If launcher1.Checked Then
                        ' Mode 1 (direct) or 2 (batch) is saved so Load can reselect it next time.
                        guardarOpcionesLanzamiento(FILE_TO_PLAY, 1)
                    Else
                        guardarOpcionesLanzamiento(FILE_TO_PLAY, 2)
                    End If
                    'agregar juego ambos modos
                    addJuegoProgramaReciente(FILE_TO_PLAY, 6)
                    If launcher1.Checked Then
                        Dim proc As New ProcessStartInfo()
                        proc.FileName = FILE_TO_PLAY
                        proc.RedirectStandardOutput = False
                        proc.WindowStyle = ProcessWindowStyle.Normal
                        ' The executable itself is started, not handed to the shell.
                        proc.UseShellExecute = False
                        ' The working directory is the executable's folder, so the game resolves
                        ' its relative paths as if started from there.
                        proc.WorkingDirectory = IO.Path.GetDirectoryName(FILE_TO_PLAY)
                        proc.Arguments = PARAM
                        Process.Start(proc)
                        'Terminamos el formulario
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        Exit Sub
                    End If
                    'Guardamos el lanzador...
                    Dim NOMBRE_BAT As String = d_lanzadores & IO.Path.GetFileNameWithoutExtension(FILE_TO_PLAY).ToUpper & ".bat"
                    Dim BAT As String = ""
                    ' "My Game.exe" becomes call "My Game.exe" args, while "game.exe" becomes
                    ' start game.exe args, left unquoted.
                    If IO.Path.GetFileNameWithoutExtension(FILE_TO_PLAY).Contains(" ") Then
                        BAT = "call """ & IO.Path.GetFileName(FILE_TO_PLAY) & """ " & PARAM
                    Else
                        BAT = "start " & IO.Path.GetFileName(FILE_TO_PLAY) & " " & PARAM
                    End If
                    ' Escapes cmd metacharacters for the echo line, doing ^ first so that added
                    ' carets are not doubled: "A&B 50%" becomes "A^&B 50%%".
                    Dim TITULO_BAT As String = titulo.Text.Replace("^", "^^").Replace("&", "^&").Replace("|", "^|").Replace("<", "^<").Replace(">", "^>").Replace("%", "%%")
                    Dim FILE_LANZADOR As New IO.StreamWriter(NOMBRE_BAT, False, System.Text.Encoding.Default)
                    FILE_LANZADOR.WriteLine("@echo off")
                    ' cd /d also switches drive, which the bare file name in the batch command
                    ' relies on.
                    FILE_LANZADOR.WriteLine("cd /d """ & IO.Path.GetDirectoryName(FILE_TO_PLAY) & """")
                    FILE_LANZADOR.WriteLine("echo -------------------------------")
                    FILE_LANZADOR.WriteLine("echo PROMETEO - ADMINISTRADOR DE JUEGOS")
                    FILE_LANZADOR.WriteLine("echo -------------------------------")
                    FILE_LANZADOR.WriteLine("echo Estudio Ejemplo (www.estudio-ejemplo.example)")
                    FILE_LANZADOR.WriteLine("echo -------------------------------")
                    FILE_LANZADOR.WriteLine("echo Cargando " & TITULO_BAT & "..")
                    FILE_LANZADOR.WriteLine("echo -------------------------------")
                    FILE_LANZADOR.WriteLine(BAT)
                    FILE_LANZADOR.WriteLine("exit")
                    FILE_LANZADOR.Close()
                    Process.Start(NOMBRE_BAT)
                End If
                'Terminamos el formulario
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Catch ex As Exception
                ' On any failure DialogResult is left unset, so the dialog stays open after the
                ' error is shown.
                criticalError()
                MostrarExcepcion(ex.Message)
            End Try
        Else
            criticalError()
        End If
    End Sub
    Private Sub viewGame_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cambiarIdioma()
        Dim launcher As Integer = cargarOpcionesLanzamiento(FILE_TO_PLAY)
        ' Any saved value other than 1 selects the batch launcher.
        If launcher = 1 Then
            launcher1.Checked = True
        Else
            launcher2.Checked = True
        End If
        If FILE_TO_PLAY.ToLower.StartsWith("steam://") Then
            icoSteam.Visible = True
        End If
        pfichacapasuperior.BackgroundImage = isombraFicha.Image
    End Sub

    Private Sub tiempoUSO_Click(sender As System.Object, e As System.EventArgs) Handles tiempoUSO.Click
        ' The flag is shared state read by the caller after the dialog closes with Cancel.
        SOLICITUD_VER_ESTADISTICAS = True
        cerrarFichaJuego()
    End Sub

    Private Sub btnPlay_Click(sender As System.Object, e As System.EventArgs) Handles btnPlay.Click
        accionPlay()
    End Sub
End Class
