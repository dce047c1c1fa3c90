' A borderless dialog that lists installed Steam game folders and lets the user pick the
' executable to launch for one of them. On load it fills lista_juegos from the folders under
' SteamApps\Common next to Sistema.f_steam. Picking a game scans that folder recursively for .exe
' files into two parallel lists, lista_ejecutables for labels and lista_paths for full paths, and
' tries to preselect the main one. Accepting copies the chosen path and game name into
' RUTA_ELEMENTO and NOMBRE_ELEMENTO and sets DialogResult to OK; the caller reads them after the
' dialog closes. Dragging pmenu1 or titulo moves the window through shared drag-state fields.
Imports System.IO
Public Class buscadorJuegosSteam
    ''' <summary>
    ''' Moviendose is true from MouseDown to MouseUp on pmenu1 or titulo; PrimerMov records that the
    ''' current drag's grab offset has already been captured.
    ''' </summary>
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    ''' <summary>
    ''' Cursor position inside the grabbed control at the first move of a drag, reused as the offset
    ''' for every later move.
    ''' </summary>
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0
    ''' <summary>
    ''' Results read by the caller after an OK close: the full path of the chosen exe and the game
    ''' name as listed.
    ''' </summary>
    Public RUTA_ELEMENTO As String = ""
    Public NOMBRE_ELEMENTO As String = ""
    ''' <summary>
    ''' Label of the current executable selection; cleared on every game change, and seleccionar
    ''' refuses to continue while it is empty.
    ''' </summary>
    Public SELECCIONADO As String = ""
    ''' <summary>
    ''' Makes the several-executables notice appear only once per form instance.
    ''' </summary>
    Dim AVISO_MAS_DE_UN_ARCHIVO As Boolean = False
    'FORMULARIO
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown
        Moviendose = True
    End Sub
    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove
        MoveForm(e)
    End Sub
    ''' <summary>
    ''' Because e.X and e.Y are relative to the control, which moves with the form, the window
    ''' shifts by the cursor's drift from the grab point: grabbed at (10,5) with the form at
    ''' (200,100), a move event at (15,8) places the form at (205,103).
    ''' </summary>
    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' cerrar, volver and cancelar all set Cancel, which closes the modal dialog without filling
    ''' the result fields.
    ''' </summary>
    Public Sub cerrar()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Restoring from maximized also recenters the window.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        ' The hover and normal images come from the icls1 and icls0 controls.
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub
    '-------------------------------
    'RUTINA PRINCIPAL
    Private Sub buscadorJuegosSteam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarJuegosSteam()
    End Sub
    Public Sub volver()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Public Sub cargarJuegosSteam()
        Try
            lista_juegos.Items.Clear()
            Dim nomDir As String = IO.Path.GetFileName(Sistema.f_steam).ToLower
            ' The library is taken as SteamApps\Common under the folder that holds f_steam; for
            ' C:\Steam\steam.exe that is C:\Steam\SteamApps\Common\.
            Dim path_steam As String = IO.Path.GetDirectoryName(Sistema.f_steam) & "\SteamApps\Common\"
            Dim dir_steam As New DirectoryInfo(path_steam)
            ' Only top-level folders are listed, one per game.
            Dim lesDirElementos As DirectoryInfo() = dir_steam.GetDirectories("*", SearchOption.TopDirectoryOnly)
            For Each di As DirectoryInfo In lesDirElementos
                Dim juego As String = Sistema.normalizar(IO.Path.GetFileName(di.FullName))
                lista_juegos.Items.Add(juego)
            Next
        Catch ex As Exception
            ' Any failure, such as a missing library folder, shows the message and cancels the
            ' dialog.
            Sistema.mybox(Msg.err, idioma.traducir("ATENCIÓN", False), idioma.traducir("No se encuentra ningún juego de STEAM en el directorio por defecto.", False))
            volver()
        End Try
    End Sub
    Private Sub lista_juegos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lista_juegos.SelectedIndexChanged
        ' The form is disabled and the notice shown during the recursive scan; DoEvents lets them
        ' repaint before the UI thread blocks.
        Me.Enabled = False
        btnAceptar.Visible = False
        aviso_procesando.Visible = True
        Application.DoEvents()
        ' Both lists are cleared together so their indices keep matching.
        lista_ejecutables.Items.Clear()
        lista_paths.Items.Clear()
        pExes.Visible = False
        SELECCIONADO = ""
        Try
            Dim path_mdir As String = IO.Path.GetDirectoryName(Sistema.f_steam) & "\SteamApps\Common\"
            ' The listed text is a folder's normalised name: the path takes that folder.
            path_mdir = New DirectoryInfo(path_mdir).GetDirectories().First(Function(d) Sistema.normalizar(d.Name) = lista_juegos.Items(lista_juegos.SelectedIndex).ToString).FullName & "\"
            Dim files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
            files = My.Computer.FileSystem.GetFiles(path_mdir, FileIO.SearchOption.SearchAllSubDirectories, "*.exe")
            For Each archivo As String In files
                ' The label is the parent folder plus the file name; a parent longer than 8
                ' characters is replaced by the exe name, so bin\game.exe stays while
                ' Release64\x.exe becomes x\x.exe.
                Dim dirArchivo As String = IO.Path.GetFileName(IO.Path.GetDirectoryName(archivo)) & "\"
                Dim zArchivo As String = IO.Path.GetFileName(archivo)
                Dim archivoCompleto As String = archivo
                If dirArchivo.Length > 9 Then
                    dirArchivo = IO.Path.GetFileNameWithoutExtension(archivo) & "\"
                End If
                ' Duplicate labels keep only the first path; adding to both lists together keeps
                ' them parallel.
                If lista_ejecutables.Items.Contains(dirArchivo & zArchivo) = False Then
                    lista_ejecutables.Items.Add(dirArchivo & zArchivo)
                    lista_paths.Items.Add(archivoCompleto)
                End If
            Next
            ' The branches count files, not labels, so two exes sharing one label still go to the
            ' multiple-executable branch with a single list entry.
            If files.Count = 0 Then
                Sistema.mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("El juego seleccionado no esta actualmente instalado.", False))
            ElseIf files.Count = 1 Then
                ' Setting SelectedIndex raises lista_ejecutables_SelectedIndexChanged, which fills
                ' SELECCIONADO.
                lista_ejecutables.SelectedIndex = 0
            Else
                pExes.Visible = True
                seleccionarRecom()
                If AVISO_MAS_DE_UN_ARCHIVO = False Then
                    AVISO_MAS_DE_UN_ARCHIVO = True
                    Sistema.mybox(3, idioma.traducir("ATENCIÓN", False), idioma.traducir("El juego seleccionado tiene varios ejecutables, selecciona el archivo principal.", False))
                End If
            End If
        Catch ex As Exception
        End Try
        ' Reached even after a swallowed error, so the form is always re-enabled.
        Application.DoEvents()
        btnAceptar.Visible = True
        aviso_procesando.Visible = False
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Picks a default exe in passes: candidates are labels containing the game name or a
    ''' build-folder word; first a candidate whose file name is the game name plus .exe or contains
    ''' launch, then any candidate containing the game name, then the first candidate. For game
    ''' portal with bin\launcher.exe then portal\portal.exe, both are candidates and
    ''' bin\launcher.exe wins the second pass by order.
    ''' </summary>
    Public Sub seleccionarRecom()
        Try
            Dim pos As Integer = 0
            Dim lista As New ArrayList
            Dim indexLista As New ArrayList
            Do Until pos = lista_ejecutables.Items.Count
                Dim juegoSel As String = lista_juegos.Text.ToLower
                Dim elemento As String = lista_ejecutables.Items(pos).ToString.ToLower
                If elemento.Contains(juegoSel) Or elemento.Contains("bin") Or elemento.Contains("win32") Or elemento.Contains("release") Or elemento.Contains("build") Or elemento.Contains("binaries") Then
                    lista.Add(elemento)
                    indexLista.Add(pos)
                End If
                pos += 1
            Loop
            pos = 0
            Do Until pos = lista.Count
                Dim juegoSel As String = lista_juegos.Text.ToLower
                Dim elemento As String = lista(pos).ToString.ToLower
                ' Labels hold exactly one backslash, so partes(1) is the file name.
                Dim partes() As String = elemento.Split("\")
                If partes(1) = juegoSel & ".exe" Or partes(1).Contains("launch") Then
                    lista_ejecutables.SelectedIndex = indexLista(pos)
                    Exit Do
                End If
                pos += 1
            Loop
            ' SelectedIndex is still -1 here only if the previous pass found nothing, since the
            ' list was cleared on game change.
            If lista_ejecutables.SelectedIndex = -1 Then
                pos = 0
                Do Until pos = lista.Count
                    Dim juegoSel As String = lista_juegos.Text.ToLower
                    Dim elemento As String = lista(pos).ToString.ToLower
                    If elemento.Contains(juegoSel) Then
                        lista_ejecutables.SelectedIndex = indexLista(pos)
                        Exit Do
                    End If
                    pos += 1
                Loop
            End If
            If lista_ejecutables.SelectedIndex = -1 Then
                ' With no candidates indexLista(0) throws, and the Catch selects the first item
                ' instead, or clears the selection if even that fails.
                lista_ejecutables.SelectedIndex = indexLista(0)
            End If
        Catch ex As Exception
            Try
                lista_ejecutables.SelectedIndex = 0
            Catch ex2 As Exception
                lista_ejecutables.SelectedIndex = -1
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Validates in order: a game is chosen, an exe label is set, then picks the only exe or the
    ''' selected one.
    ''' </summary>
    Public Sub seleccionar()
        If lista_juegos.SelectedIndex <> -1 Then
            If SELECCIONADO <> "" Then
                If lista_ejecutables.Items.Count = 0 Then
                    Sistema.mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("El juego seleccionado no esta actualmente instalado.", False))
                ElseIf lista_ejecutables.Items.Count = 1 Then
                    elegir(0)
                ElseIf lista_ejecutables.Items.Count > 1 Then
                    If lista_ejecutables.SelectedIndex <> -1 Then
                        elegir(lista_ejecutables.SelectedIndex)
                    Else
                        Sistema.mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Debes seleccionar el archivo de ejecución del juego.", False))
                    End If
                Else
                End If
            Else
                Sistema.mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Debes seleccionar un juego antes de continuar.", False))
            End If
        Else
            Sistema.mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Debes seleccionar un juego antes de continuar.", False))
        End If
    End Sub
    ''' <summary>
    ''' The same index addresses both parallel lists, so label and path stay paired; any failure
    ''' goes to Sistema.criticalError.
    ''' </summary>
    Public Sub elegir(ByVal pos As Integer)
        Try
            Dim el As String = Me.lista_ejecutables.Items(pos).ToString
            Dim pa As String = Me.lista_paths.Items(pos).ToString
            RUTA_ELEMENTO = pa
            NOMBRE_ELEMENTO = lista_juegos.Text
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Sistema.criticalError()
        End Try
    End Sub
    Public Sub cancelar()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub lista_ejecutables_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lista_ejecutables.SelectedIndexChanged
        SELECCIONADO = lista_ejecutables.Text
    End Sub
    ''' <summary>
    ''' Accept runs the validation in seleccionar, which closes the dialog only through elegir.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        seleccionar()
    End Sub
End Class
