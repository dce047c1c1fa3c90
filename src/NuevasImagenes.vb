' Shows a borderless dialog that, on load, downloads a news text file from the current server and
' displays it, or shows a not-connected message. Pressing on the title bar or pmenu1 arms
' dragging: the first move records the cursor offset, later moves shift the form by the
' difference, and releasing the button resets both flags. Closing returns Cancel, while btnAceptar
' returns OK.
Imports System.IO

Public Class NuevasImagenes  
    ''' <summary>
    ''' Moviendose is true while the button is held on the bar. PrimerMov is true once that drag's
    ''' grab offset is stored.
    ''' </summary>
    Dim Moviendose As Boolean = False, PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0, posicionInicialCursorY = 0

    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown 'EVENTO DE LA BARRA PARA MOVER POR PANTALLA EL FORMULARIO
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp 'EVENTO DE LA BARRA PARA MOVER POR PANTALLA EL FORMULARIO
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove 'EVENTO DE LA BARRA PARA MOVER POR PANTALLA EL FORMULARIO
        MoveForm(e)
    End Sub

    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)  'EVENTO DE LA BARRA PARA MOVER POR PANTALLA EL FORMULARIO
        Try
            If (Moviendose) Then
                ' The offset is captured on the first move, not on MouseDown, so MouseUp must
                ' clear PrimerMov or the next drag reuses a stale offset.
                If (Not PrimerMov) Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e.X is relative to the bar, which moves with the form. For example, Location.X
                ' 100, grab at 10 and cursor at 15 gives 15 + 100 - 10 = 105, after which the
                ' cursor sits at 10 again.
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub cerrar()
        ' Setting DialogResult on a modal form closes it, and ShowDialog returns Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (Me.WindowState = FormWindowState.Maximized) Then
            Me.WindowState = FormWindowState.Normal
            ' Restoring from maximized re-centers the window instead of returning it to its
            ' previous spot.
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick   'EVENTO CERRAR
        cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter  'EVENTO CERRAR
        ' The hover effect copies the image from icls1, and leaving restores the one from icls0.
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave  'EVENTO CERRAR
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Private Sub NuevasImagenes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        navegar()
    End Sub


    Public Sub navegar()
        Dim server As String = ""
        Try
            Dim mLib As System.Reflection.Assembly
            ' The server address comes from a late-bound call into an assembly loaded from
            ' f_serverComm. Any failure leaves server empty, so the check below fails.
            mLib = System.Reflection.Assembly.LoadFrom(f_serverComm)
            Dim A As Object = mLib.CreateInstance("PhoenixServerComm.ServerAccess")
            server = A.getCurrentServerAddress
        Catch ex As Exception
            server = ""
        End Try

        
        If (conectado() And server.ToLower.StartsWith("http://")) Then 'CONEXION ESTABLECIDA 
            Dim file As String = My.Computer.FileSystem.GetTempFileName
            ' The file name is appended directly to the server address.
            Dim myD As myDownloadDialog = New myDownloadDialog(server & "novedades.ini", file, True, False, True)

            If (myD.ShowDialog = Windows.Forms.DialogResult.OK) Then
                Dim sr As StreamReader
                Try
                    ' The file is read with the system default encoding, but a byte-order mark
                    ' overrides it.
                    sr = New StreamReader(file, System.Text.Encoding.Default, True)
                    novedades.Text = ""
                    novedades.Text = sr.ReadToEnd
                    sr.Close()

                Catch ex As Exception
                    novedades.Text = idioma.traducir("No hay novedades", False)
                End Try
            Else
                novedades.Text = idioma.traducir("No hay novedades", False)
            End If
            Try
                ' The temporary file is deleted whether the download or the read succeeded or not,
                ' and any delete error is ignored.
                My.Computer.FileSystem.DeleteFile(file)
            Catch ex As Exception
            End Try
            
        Else
            novedades.Text = idioma.traducir("NO CONECTADO", False)
            mybox(Msg.err, idioma.traducir("NO CONECTADO", False), idioma.traducir("Ha sido imposible ponerse en contacto con el servidor, no hay red.", False))
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
