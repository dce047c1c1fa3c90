' Dialog that lists backup folders found under d_backups and lets the user restore or delete the
' selected one. Loading the form fills the list from the folder names. Picking an entry reads its
' games.ini and programs.ini to count entries, and sums its files for a size label. aceptar
' rebuilds the backup's path from the selected name, then either copies its data and images
' folders over d_datos and d_caratulas or deletes the whole folder, and reloads the list. The
' title area and labels act as a drag handle, with three fields carrying drag state between mouse
' events.
Imports System.IO

Public Class backupsRest
    ''' <summary>
    ''' True between MouseDown and MouseUp on any drag handle; MoveForm moves the window only while
    ''' it is set.
    ''' </summary>
    Dim Moviendose As Boolean = False
    ''' <summary>
    ''' Marks that the grab point has been recorded for the current drag; MouseUp clears it so the
    ''' next drag records a fresh one.
    ''' </summary>
    Dim PrimerMov As Boolean = False
    ''' <summary>
    ''' Cursor position at the first move of a drag, relative to the control that was grabbed.
    ''' </summary>
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0
    ''' <summary>
    ''' Starts False; set True only after a restore finishes and False after a deletion.
    ''' </summary>
    Public RECARGAR As Boolean = False

    ''' <summary>
    ''' The panel, the title and the three labels share these three handlers, so a drag can start on
    ''' any of them.
    ''' </summary>
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown, contP.MouseDown, contJ.MouseDown, tam.MouseDown
        Moviendose = True
    End Sub
    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp, contP.MouseUp, contJ.MouseUp, tam.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove, contP.MouseMove, contJ.MouseMove, tam.MouseMove
        'Aquí tiramos el código que mueve la ventana cliqueando (y arrastrando) en el menú
        MoveForm(e)
    End Sub
    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        'y aquí está el código del movimiento
        Try
            ' Any error while moving is ignored.
            If Moviendose = True Then
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' Shifts the form by how far the cursor drifted from the grab point. Because the
                ' grabbed control moves with the form, the cursor stays near that point: grabbed
                ' at (10, 5), a move event at (14, 5) shifts the form 4 pixels right and leaves
                ' the cursor at (10, 5) again.
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub cerrar()    'al llamar a esto se cerrará el formulario
        ' Setting DialogResult on a form shown with ShowDialog hides it and returns Cancel to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            ' Leaving maximized puts the window in the middle of the screen, not at its old place.
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        'aquí lo que se dice: tira el fondo de gris
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        'aquí lo que se dice: tira el fondo en Negro
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub
    Public Sub aceptar()
        'carpetas a las que apuntarán las variables
        Dim d_backup As String
        Dim f_datos As String
        Dim f_images As String

        ' Both checks stop before the confirmation prompt; SelectedIndex is -1 when nothing is
        ' picked.
        If (backupsDisponibles.Items.Count = 0) Then
            mybox(Msg.err, traducir("ERROR", False), traducir("No hay ninguna copia de seguridad disponible.", False))
            Exit Sub
        End If
        If (backupsDisponibles.SelectedIndex = -1) Then
            mybox(Msg.err, traducir("ERROR", False), traducir("Debes seleccionar una copia de seguridad de la lista antes de continuar.", False))
            Exit Sub
        End If
        ' Nothing on disk is touched unless mybox returns True here.
        If (mybox(4, traducir("CONFIRMACIÓN", False), traducir("Esta operación es irreversible.", False) & vbCr & vbCr & traducir("¿Estas completamente seguro de que deseas continuar?", False))) Then
            Try
                ' Paths are built by plain concatenation, so d_backups must already end in a
                ' backslash; the selected item's text is the backup's folder name.
                d_backup = d_backups & backupsDisponibles.Text & "\"
                f_datos = d_backup & "data\"
                f_images = d_backup & "images\"
                If (opc1.Checked = True) Then   'si quiere restaurar
                    'variables ReadOnly para comprobar que hayan archivos o directorios dentro
                    Dim gamesREADONLY As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(
                        f_datos, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories)
                    Dim carasREADONLY As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(
                        f_images, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories)
                    ' GetFiles throws if either subfolder is missing, which lands in the outer
                    ' Catch; if both exist but hold no files, the backup is reported as incomplete
                    ' and nothing is changed.
                    If (gamesREADONLY.Count = 0 And carasREADONLY.Count = 0) = True Then
                        mybox(Msg.err, traducir("ERROR", False), traducir("La copia de seguridad seleccionada esta incompleta.", False))
                        Exit Sub
                    End If
                    ' Called before either live folder is deleted, so it still sees the current
                    ' data and images.
                    MakeBackup(False, False)    'hacemos una backup de la que va a sobreescribirse
                    Try 'borramos las caratulas y datos para evitar archivos inservibles
                        ' Failures deleting either live folder are ignored so the restore goes on;
                        ' crearDirs and the two CopyDirectory calls, with overwrite on, then
                        ' refill them from the backup.
                        My.Computer.FileSystem.DeleteDirectory(d_caratulas,
                               FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception
                    End Try
                    Try
                        My.Computer.FileSystem.DeleteDirectory(d_datos,
                               FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception
                    End Try
                    'volvemos a crear los directorios
                    crearDirs()
                    'copiamos la carpeta data
                    My.Computer.FileSystem.CopyDirectory(f_datos, d_datos, True)
                    'copiamos las caratulas
                    My.Computer.FileSystem.CopyDirectory(f_images, d_caratulas, True)
                    mybox(Msg.information, traducir("TERMINADO", False), traducir("Copia de seguridad restaurada con éxito.", False))
                    RECARGAR = True
                    ' OK closes the form when it is shown modally.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                Else    'si lo que quiere es borrar
                    'eliminamos la carpeta entera
                    My.Computer.FileSystem.DeleteDirectory(d_backup, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    'retiramos de la lista la backup borrada
                    backupsDisponibles.Items.RemoveAt(backupsDisponibles.SelectedIndex)
                    mybox(Msg.information, traducir("TERMINADO", False), traducir("Copia de seguridad eliminada con éxito.", False))
                    RECARGAR = False
                End If
                ' Reloads the list in both branches, so it matches the folders on disk and the
                ' selection is cleared.
                cargarBackUps()
            Catch ex As Exception
                ' Any failure in either branch, including a missing data or images folder, ends
                ' here.
                criticalError()
            End Try
        End If
    End Sub
    Private Sub backupsRest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarBackUps()
    End Sub
    Public Sub cargarBackUps()
        'reiniciamos los contadores
        contJ.Text = traducir("Juegos almacenados:", False) & " " & "0"
        contP.Text = traducir("Programas almacenados:", False) & " " & "0"
        tam.Text = traducir("Tamaño de la selección:", False) & " " & "0 KB"
        Dim d As IO.DirectoryInfo
        Dim folders() As IO.DirectoryInfo
        Dim folder As IO.DirectoryInfo
        backupsDisponibles.Items.Clear()
        'cargamos todos los directorios que hay dentro de la carpeta de backups
        Try
            d = New DirectoryInfo(d_backups)
            ' Only immediate subfolders are listed, and their names become the items. If d_backups
            ' is missing or unreadable, the error is swallowed and the list stays empty.
            folders = d.GetDirectories("**", IO.SearchOption.TopDirectoryOnly)
            For Each folder In folders
                backupsDisponibles.Items.Add(IO.Path.GetFileName(folder.FullName))
            Next
        Catch ex As Exception
        End Try
        ' Turned on after filling, which orders the items alphabetically by folder name.
        backupsDisponibles.Sorted = True
    End Sub
    Private Sub backupsDisponibles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backupsDisponibles.SelectedIndexChanged
        ' With no selection the counters fall back to zero. The first real selection makes the
        ' details panel visible, and from then on each change reloads the details.
        If (backupsDisponibles.SelectedIndex = -1) Then
            contJ.Text = traducir("Juegos almacenados:", False) & " " & "0"
            contP.Text = traducir("Programas almacenados:", False) & " " & "0"
            tam.Text = traducir("Tamaño de la selección:", False) & " " & "0 KB"
        Else
            pdetalles.Visible = True
        End If
        If (pdetalles.Visible = True And backupsDisponibles.SelectedIndex <> -1) Then
            cargarDetalles()
        End If
    End Sub
    Public Sub cargarDetalles()
        Try
            Dim d_backup As String = d_backups & backupsDisponibles.Text & "\"
            Dim f_datos As String = d_backup & "data\"
            Dim f_images As String = d_backup & "images\"
            ' Each non-empty line of these files counts as one stored entry. A missing or unreadable file
            ' counts as zero.
            Dim ini0 As String = f_datos & "games.ini"
            Dim ini1 As String = f_datos & "programs.ini"
            ' The RichTextBox is used only to split the read text into Lines.
            Dim dgames As RichTextBox = New RichTextBox()   'caja de texto auxiliar
            Dim dprogs As RichTextBox = New RichTextBox()   'caja de texto auxiliar
            Try
                ' The encoding comes from a byte order mark when one is present, otherwise the
                ' system's default ANSI code page.
                Dim dg As StreamReader = New StreamReader(ini0, System.Text.Encoding.Default, True)
                dgames.Text = dg.ReadToEnd()
                dg.Close()
            Catch ex As Exception
                dgames.Text = ""
            End Try
            Try
                Dim dp As StreamReader = New StreamReader(ini1, System.Text.Encoding.Default, True)
                dprogs.Text = dp.ReadToEnd()
                dp.Close()
            Catch ex As Exception
                dprogs.Text = ""
            End Try
            ' Example: games.ini holding "a", "", "b" gives a count of 2.
            contJ.Text = traducir("Juegos almacenados:", False) & dgames.Lines.Count(Function(l) l <> "")
            contP.Text = traducir("Programas almacenados:", False) & dprogs.Lines.Count(Function(l) l <> "")
            tam.Text = traducir("Tamaño de la selección: ", False) & getSize(d_backup)
        Catch ex As Exception
            ' Any other failure resets all three labels to zero.
            contJ.Text = traducir("Juegos almacenados:", False) & " " & "0"
            contP.Text = traducir("Programas almacenados:", False) & " " & "0"
            tam.Text = traducir("Tamaño de la selección:", False) & " " & "0 KB"
        End Try
    End Sub
    ''' <summary>
    ''' Sums the byte length of every file under d, subfolders included, and reports it in the
    ''' largest unit whose value is above zero after rounding.
    ''' </summary>
    Public Function getSize(ByVal d As String) As String
        Try
            Dim b As Long = 0
            Dim k As Long = 0
            Dim m As Long = 0
            Dim g As Long = 0
            Dim t As Long = 0
            Dim folderREADONLY As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.
                GetFiles(d, (FileIO.SearchOption.SearchAllSubDirectories), "*.*")
            For Each ada As String In folderREADONLY
                Dim pesoA As Long = (My.Computer.FileSystem.GetFileInfo(ada).Length)
                b = b + pesoA
            Next
            ' VB's / yields a Double that is rounded to even when stored in a Long, so each step
            ' rounds rather than truncates. 1536 bytes gives k = 2 and "2 KB", 512 bytes gives k =
            ' 0 and "512 BY", and 2,621,440 bytes gives m = 2 from 2.5 and "2 MB".
            k = b / 1024
            m = k / 1024
            g = m / 1024
            t = g / 1024
            If (t > 0) Then
                Return t.ToString & " TB"
            ElseIf (g > 0) Then
                Return g.ToString & " GB"
            ElseIf (m > 0) Then
                Return m.ToString & " MB"
            ElseIf (k > 0) Then
                Return k.ToString & " KB"
            Else
                Return b.ToString & " BY"
            End If
        Catch ex As Exception
            ' A missing folder or unreadable file gives "0 KB".
            Return "0 KB"
        End Try
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 runs the restore-or-delete action, and opc1 decides which of the two is done.
        aceptar()
    End Sub
End Class
