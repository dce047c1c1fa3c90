''' <summary>
''' Lets the user drag the window by its title label or menu panel. It closes the window with a
''' Cancel result. On load it downloads an ini list to a temporary file through myDownloadDialog.
''' When that dialog returns OK, cargarJuegos reads the file as five-line records, passes each
''' complete record to VisorParrilla, and then applies the TAMAÑO_GLOBAL zoom; otherwise the viewer
''' is cleared. Drag state lives in Moviendose and PrimerMov, which are set on mouse down and reset
''' on mouse up, and the grab offset is captured on the first move.
''' </summary>
Public Class freeGames

    ''' <summary>
    ''' Moviendose is True between MouseDown and MouseUp; PrimerMov records whether the grab offset
    ''' has been stored for the current drag.
    ''' </summary>
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseMove, pmenu1.MouseMove
        MoveForm(e)
    End Sub

    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                If Not PrimerMov Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e.X and e.Y are relative to the dragged control, so the form moves by how far
                ' the cursor has strayed from its grab point: with the form at X=100 and a grab at
                ' e.X=10, a move to e.X=15 gives 15+100-10 = 105.
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub cerrar()
        ' Setting DialogResult on a form shown with ShowDialog closes it, and the caller receives
        ' Cancel.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
            ' Restoring from maximized re-centers the window rather than keeping its earlier
            ' position.
            Me.CenterToScreen()
        Else
            WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub btnCls_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub

    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Private Sub freeGames_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The download dialog writes into this temp file path, and cargarJuegos then reads it.
            Dim nombreDescarga As String = My.Computer.FileSystem.GetTempFileName
            Dim dlgDescarga2 As myDownloadDialog = New myDownloadDialog("http://www.softwarejuegos.example/programas/prometeo/freeGames.ini", nombreDescarga, True, False, True)
            If dlgDescarga2.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                cargarJuegos(nombreDescarga) 'descargado el archivo ini comenzamos a cargar
            Else
                VisorParrilla.borrarPanel()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub cargarJuegos(ByVal nombreDescarga As String)
        Try
            Dim lector As System.IO.StreamReader
            Dim i As String = ""
            Dim e As String = ""
            Dim n As String = ""
            Dim desc As String = ""
            lector = New System.IO.StreamReader(nombreDescarga, System.Text.Encoding.Default, True)
            ' Each record is four value lines followed by one separator line that is discarded.
            Do While Not lector.EndOfStream
                i = lector.ReadLine() 'leemos el primer renglon
                e = lector.ReadLine()
                n = lector.ReadLine()
                desc = lector.ReadLine()
                lector.ReadLine()
                ' In VB, a Nothing string compares equal to "", so a truncated final record is
                ' skipped instead of added.
                If i <> "" And e <> "" And n <> "" And desc <> "" Then
                    VisorParrilla.añadirImagen(i, e, n, desc, 0, 0)
                End If
            Loop
            lector.Close() 'cerramos el stream de lectura
            ' Zoom is applied once, after all images have been added.
            VisorParrilla.hacerZoom(TAMAÑO_GLOBAL)
        Catch ex As Exception

        End Try
    End Sub
End Class
