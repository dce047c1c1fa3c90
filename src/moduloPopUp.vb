Public Class moduloPopUp

#Region "Movimiento del formulario"
    'Movimiento del formulario
    Private Moviendose As Boolean = False
    Private PrimerMov As Boolean = False
    Private posicionInicialCursorX = 0, posicionInicialCursorY = 0
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Moviendose = True
    End Sub
    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Moviendose = False
        PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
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
                Location = New Point(e.X + Location.X - posicionInicialCursorX, e.Y + Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try

    End Sub
#End Region

    Private Sub btnCls_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        ocultar()
    End Sub

    Private Sub btncls_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Private MAX_VISIBLE As Integer = 0
    Private CONTADOR As Integer = 0
    Public EXPANDIR As Boolean = False
    Public SOLICITUD_CIERRE As Boolean = False
    Public Sub New(ByVal expandirElems As Boolean, ByVal maximoSegsVisible As Integer)
        InitializeComponent()
        EXPANDIR = expandirElems
        MAX_VISIBLE = maximoSegsVisible
        cargarUltimosElementos()
    End Sub
    Public Sub mostrar()
        CONTADOR = 0
        Me.Opacity = 0
        Me.Visible = True
        colocarVentana()
        tFadeIn.Enabled = True
    End Sub
    Public Sub ocultar()
        CONTADOR = 1
        tVisible.Enabled = False
        tFadeOut.Enabled = True
    End Sub
    Private Sub moduloPopUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TopMost = True
        tcontrol.Enabled = True
    End Sub

    Public Sub colocarVentana()
        Try
            Dim w As Integer = My.Computer.Screen.WorkingArea.Width - (Me.Width + 10)
            Dim h As Integer = My.Computer.Screen.WorkingArea.Height - (Me.Height + 10)
            Me.Location = New Point(w, h)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub tFadeIn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFadeIn.Tick
        If Me.Opacity < 1 Then
            Me.Opacity = Me.Opacity + 0.1
        Else
            tFadeIn.Enabled = False
            tVisible.Enabled = True
        End If
    End Sub
    Private Sub RESETEAR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
             Handles _
             logo.MouseEnter, _
             tituloVentana.MouseEnter, _
             pmain.MouseEnter, _
             ptitle.MouseEnter, _
             btnClose.MouseEnter, pelementos.MouseEnter
        CONTADOR = 0
    End Sub
    Private Sub tVisible_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tVisible.Tick
        If MAX_VISIBLE > 0 Then
            tituloVentana.Text = "Prometeo (" & MAX_VISIBLE - CONTADOR & ")"
            If CONTADOR < MAX_VISIBLE Then
                CONTADOR = CONTADOR + 1
            Else
                ocultar()
            End If
        Else
            tituloVentana.Text = "Prometeo"
        End If
    End Sub
    Private Sub tFadeOut_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFadeOut.Tick
        If Me.Opacity > 0 Then
            Me.Opacity = Me.Opacity - 0.1
        Else
            tFadeOut.Enabled = False
            SOLICITUD_CIERRE = True
        End If
    End Sub
    Public Sub cargarUltimosElementos()
        pelementos.Controls.Clear()
        aviso.Visible = False
        Sistema.crearDirs()
        Try

            Dim ultmElems, juegos, programas As ArrayList
            Dim iu, il As Integer
            ultmElems = New ArrayList
            juegos = New ArrayList
            programas = New ArrayList

            'Recuperamos los últimos elementos
            Dim sr As New System.IO.StreamReader(Sistema.f_ultimosElems, System.Text.Encoding.Default, True)
            While Not sr.EndOfStream
                ultmElems.Add(sr.ReadLine)
            End While
            sr.Close()

            Try
                'Recuperamos los juegos
                Using sr2 As New System.IO.StreamReader(Sistema.f_juegos, System.Text.Encoding.Default, True)
                    Dim str_Elemento() As String
                    Dim linea As String
                    While Not sr2.EndOfStream

                        linea = sr2.ReadLine()
                        str_Elemento = linea.Split("·")
                        'Comprobamos si el juego aún está
                        If My.Computer.FileSystem.FileExists(str_Elemento(1)) Then
                            juegos.Add(linea)
                        End If

                    End While
                End Using
            Catch ex As Exception
            End Try

            Try
                'Recuperamos los programas
                Using sr3 As New System.IO.StreamReader(Sistema.f_programas, System.Text.Encoding.Default, True)
                    Dim str_Elemento() As String
                    Dim linea As String
                    While Not sr3.EndOfStream
                        linea = sr3.ReadLine()
                        str_Elemento = linea.Split("·")

                        If My.Computer.FileSystem.FileExists(str_Elemento(1)) Then
                            programas.Add(linea)
                        End If
                    End While
                End Using
            Catch ex As Exception
            End Try

            iu = 0
            il = 0

            Dim mnjenu As Integer = 0
            Dim mnjenp As Integer = 0


            While iu < ultmElems.Count
                While mnjenu < juegos.Count
                    Dim elemento_u As String = ultmElems(iu).ToString
                    Dim elemento_j As String = juegos(mnjenu).ToString
                    If elemento_j.Contains(elemento_u) Then
                        If mnjenu Mod 5 = 0 Then
                            Application.DoEvents()
                            System.Threading.Thread.Sleep(1)
                        End If
                        agregarCtrl(elemento_j, EXPANDIR)
                        Exit While
                    Else
                        mnjenu = mnjenu + 1
                    End If
                End While
                mnjenu = 0
                iu = iu + 1
            End While
            While il < ultmElems.Count
                While mnjenp < programas.Count
                    Dim elemento_u As String = ultmElems(il).ToString
                    Dim elemento_p As String = programas(mnjenp).ToString
                    If elemento_p.Contains(elemento_u) Then
                        If mnjenp Mod 5 = 0 Then
                            Application.DoEvents()
                            System.Threading.Thread.Sleep(1)
                        End If
                        If il = 0 Then
                            agregarCtrl(elemento_p, True)
                        Else
                            agregarCtrl(elemento_p, False)
                        End If
                        Exit While
                    Else
                        mnjenp = mnjenp + 1
                    End If
                End While
                mnjenp = 0
                il = il + 1
            End While

            'PARA QUE SE COLOQUE BIEN CUANDO CAMBIE DE TAMAÑO
            Me.Height = Me.MaximumSize.Height
            colocarVentana()
            pelementos.Focus()
            pelementos.Focus()
            pelementos.Focus()
        Catch ex As Exception
        End Try
        If pelementos.Controls.Count = 0 Then
            avisoNinguno()
        Else
            ocultarAviso()
        End If
    End Sub
    Public Sub reducirElementos()
        Try
            For Each elem As elemPopUp In pelementos.Controls
                elem.reducir()
            Next
        Catch ex As Exception
        End Try
    End Sub
    Public Sub ampliarElementos()
        Try
            For Each elem As elemPopUp In pelementos.Controls
                elem.ampliar()
            Next
        Catch ex As Exception
        End Try
    End Sub
    Public Sub agregarCtrl(ByVal ELEMENTO As String, ByVal mostrarAmpliado As Boolean)
        'Asigna datos a un elemento que luego se añade al panel y se coloca en su posición correspondiente.
        Try
            Dim texto As String() = ELEMENTO.Split("·")
            Dim nombre As String = texto(0)
            Dim ruta As String = texto(1)
            Dim caratula As String = Sistema.d_caratulas & texto(2) & ".png"
            Dim PathIcono As String = texto(3)
            Dim elem As elemPopUp = New elemPopUp(nombre, ruta, caratula, PathIcono, mostrarAmpliado)
            pelementos.Controls.Add(elem)
            elem.Dock = DockStyle.Top
            elem.BringToFront()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub borrarTodo()
        Try

            My.Computer.FileSystem.DeleteFile(Sistema.f_ultimosElems)
        Catch ex As Exception
        End Try
        Do
            Dim cont As Integer = 0
            For Each elem In pelementos.Controls
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                If elem.ToString.ToLower.Contains("elempopup") Then
                    pelementos.Controls.RemoveAt(cont)
                End If
                cont = cont + 1
            Next
        Loop While pelementos.Controls.Count > 0
        Me.Height = Me.MinimumSize.Height
        colocarVentana()
        avisoNinguno()
    End Sub
    Public Sub avisoNinguno()
        aviso.Text = idioma.traducir("No hay ningún elemento disponible.", False)
        aviso.ForeColor = Color.White
        aviso.Visible = True
        aviso.BringToFront()
    End Sub
    Public Sub ocultarAviso()
        aviso.Text = ""
        aviso.Visible = False
        pelementos.BringToFront()
    End Sub
  
    Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
        If Sistema.SOLICITUD_REINICIAR_CONT_AUTO_HIDE Then
            Sistema.SOLICITUD_REINICIAR_CONT_AUTO_HIDE = False
            CONTADOR = 0
        End If

    End Sub

    Private Sub btnRestaurar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnRestaurar.LinkClicked
        If Sistema.mybox(4, idioma.traducir("AVISO", False), idioma.traducir("¿Deseas borrar la lista de elementos recientes?", False)) Then
            Try
                borrarTodo()
            Catch ex As Exception
                Sistema.criticalError()
            End Try
        End If
    End Sub
End Class
