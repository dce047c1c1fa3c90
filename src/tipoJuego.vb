''' <summary>
''' Dialog that asks how a game should be added and reports the choice through TIPO_JUEGO and
''' DialogResult. Each option button sets TIPO_JUEGO to "normal", "steam" or "enlace" and then sets
''' DialogResult to OK. The close button sets Cancel instead. The Steam option first checks that
''' f_steam names steam.exe with a SteamApps\Common folder beside it. If that check fails, it asks
''' the user to pick steam.exe until the check passes or the picker is cancelled. Dragging pmenu1 or
''' titulo moves the window, and hovering an option button shows a hint in aviso.
''' </summary>
Public Class tipoJuego

    ''''''''''''''''''''''''''''''''''
    ''''''''''''VARIABLES'''''''''''''
    ''''''''''''''''''''''''''''''''''
    Private Moviendose As Boolean = False
    ''' <summary>
    ''' Set on the first MouseMove of a drag so the grab point is captured once. It is cleared on
    ''' MouseUp so the next drag re-anchors.
    ''' </summary>
    Private PrimerMov As Boolean = False
    ''' <summary>
    ''' Cursor offset inside the grabbed control when the drag began, in that control's coordinates.
    ''' </summary>
    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0
    ''' <summary>
    ''' Result the caller reads after the dialog. It stays "" when the dialog ends with Cancel.
    ''' </summary>
    Public TIPO_JUEGO As String = ""
    '''''''''''''''''''''''''''''''''
    '''''''''''FUNCIONES USUARIO''''''
    '''''''''''''''''''''''''''''''''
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
            If Moviendose = True Then
                If Not PrimerMov Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If

                ' The form moves by the cursor's offset from the anchor. Example: the anchor X is
                ' 10, the form is at X 100 and the cursor reaches e.X 15, so the new X is
                ' 15+100-10=105. The grab point stays under the cursor. Because the control moves
                ' with the form, e.X drifts back toward the anchor.
                Me.Location = New Point((e.X + Me.Location.X) - posicionInicialCursorX, (e.Y + Me.Location.Y) - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub cerrar()
        ' TIPO_JUEGO is left untouched, so it keeps its previous value.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnMin_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            ' After restoring from maximized, the window is re-centred rather than returned to its
            ' old spot.
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub btnCls_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        ' Swaps in the hover image taken from icls1. MouseLeave restores the image from icls0.
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub
    Private Sub btnNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNormal.Click
        seleccionarJuegoNormal()
    End Sub
    Private Sub btnSteam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSteam.Click
        seleccionarJuegoSteam()
    End Sub
    Private Sub btnLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLink.Click
        seleccionarEnlaceSteam()
    End Sub
    Public Sub seleccionarJuegoNormal()
        TIPO_JUEGO = "normal"
        DialogResult = DialogResult.OK
    End Sub
    Public Sub seleccionarJuegoSteam()
' Jump target used after the user picks a new steam.exe, so the stored path is validated again.
Inicio:
        '1. Verificar si está detectado el Steam del usuario:
        If My.Computer.FileSystem.FileExists(f_steam) Then
            ' Example: f_steam "C:\Games\Steam\Steam.exe" gives archivo "steam.exe" and carpeta
            ' "C:\Games\Steam\SteamApps\Common\".
            Dim archivo As String = IO.Path.GetFileName(f_steam).ToLower : Dim carpeta As String = IO.Path.GetDirectoryName(f_steam) & "\SteamApps\Common\"
            '1.1. Comprobar que sea el Steam y que la carpeta SteamApps\Common existe.
            If archivo = "steam.exe" And My.Computer.FileSystem.DirectoryExists(carpeta) Then
                TIPO_JUEGO = "steam"
                DialogResult = DialogResult.OK
            Else
                ' Reached when f_steam exists but is not steam.exe or has no SteamApps\Common
                ' folder beside it.
                GoTo Preguntar
            End If
        Else

Preguntar:
            Dim myFile As New OpenFileDialog
            myFile.Title = idioma.traducir("Selecciona el archivo ejecutable de Steam:", False)
            ' The filter allows any .exe, so the file name is checked after the picker closes.
            myFile.Filter = "STEAM.exe|*.exe"
            myFile.FileName = ""
            myFile.Multiselect = False
            myFile.InitialDirectory = "C:\"
            ' On cancel the method returns without setting DialogResult or TIPO_JUEGO.
            If myFile.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Dim archivo As String = IO.Path.GetFileName(myFile.FileName).ToLower
                If archivo = "steam.exe" Then
                    '1. Guardar f_steam e ir al inicio para actualizar la ventana.
                    f_steam = myFile.FileName
                    ' If the chosen steam.exe has no SteamApps\Common folder, this path leads back
                    ' to the picker. The loop ends only on a valid install or a cancel.
                    GoTo Inicio
                Else
                    mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Debes seleccionar el archivo: STEAM.exe", False))
                    ' Any other executable shows an error and reopens the picker.
                    GoTo Preguntar
                End If

            End If
        End If
    End Sub
    Public Sub seleccionarEnlaceSteam()
        TIPO_JUEGO = "enlace"
        DialogResult = DialogResult.OK
    End Sub
    Private Sub btnNormal_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNormal.MouseEnter
        ' Hover hints for each option. The MouseLeave handlers put back the default prompt.
        aviso.Text = idioma.traducir("Agregar un archivo ejecutable desde el equipo.", False)
    End Sub
    Private Sub btnSteam_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSteam.MouseEnter
        aviso.Text = idioma.traducir("Agregar un juego desde la biblioteca de Steam.", False)
    End Sub
    Private Sub btnLink_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLink.MouseEnter
        aviso.Text = idioma.traducir("Agregar un juego con un enlace de Steam.", False)
    End Sub
    Private Sub btnNormal_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNormal.MouseLeave
        aviso_reset()
    End Sub
    Private Sub btnSteam_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSteam.MouseLeave
        aviso_reset()
    End Sub
    Private Sub btnLink_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLink.MouseLeave
        aviso_reset()
    End Sub
    ''' <summary>
    ''' Default prompt text, shared by the three MouseLeave handlers.
    ''' </summary>
    Public Sub aviso_reset()
        aviso.Text = idioma.traducir("Indica la forma para agregar el juego...", False)
    End Sub
End Class
