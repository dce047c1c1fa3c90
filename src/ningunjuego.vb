Public Class ningunjuego

    'Creamos las variables para establecer el movimiento del marco
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False

    Dim posicionInicialCursorX = 0, posicionInicialCursorY = 0

    'Manejadores del evento cuando se presiona el botón izquierdo del ratón dentro del control seleccionado
    'Al presionar el botón variable Moviendose = true
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown
        ' Any mouse button starts the drag, not only the left one.
        Moviendose = True
    End Sub

    'Cuando levantamos el botón izquierdo del ratón.
    'Ponemos a moviendose = false y como un mouse down solo ocurre una vez ponemos primer mov a false
    'esto es para saber cuándo fue el primer movimiento.
    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp
        Moviendose = False
        ' Clearing PrimerMov makes the next drag take a fresh grab offset. Without it, the offset
        ' from the previous drag would make the window jump.
        PrimerMov = False
    End Sub

    'Este deberá llamar a la función que mueve la ventana. Aunque puede ser que se mueva sin necesidad de levantar antes 
    'el ratón.
    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove
        ' MouseMove also fires with no button pressed. MoveForm does nothing unless Moviendose is
        ' set.
        MoveForm(e)
    End Sub

    'Muevo la ventana
    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            'Solo si Moviendose está activado será cuando capture el movimiento el formulario
            If Moviendose = True Then

                'Capturamos el evento de primer movimiento y guardamos la posición donde se hizo click al seleccionar el
                'control. Lo guardamos en posicionIncialCursorX y en Y. Al poner a true el primer mov ya no volverá a 
                'entrar. se mantendrá la posición inicial del click.
                If PrimerMov = False Then
                    PrimerMov = True

                    'En x
                    posicionInicialCursorX = e.X
                    'En Y
                    posicionInicialCursorY = e.Y
                End If

                'Muevo el formulario a la posición del cursor + posición formulario
                'Le resto a la posición del cursor la posición de click inicial para obtener un movimiento suave
                'Si no realizásemos esta corrección el formulario daría un brinco al moverlo para ponerse en la posición del
                'cursor.
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)

            End If
        Catch ex As Exception
        End Try
    End Sub

    'Este método se usará a través de un delegado para los subformularios
    'Sirve para que desde el formulario principal puedo cerrar el subformulario
    Sub cerrar()
        ' Setting DialogResult closes a form shown with ShowDialog and returns Cancel to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = Windows.Forms.FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = Windows.Forms.FormWindowState.Maximized Then
            Me.WindowState = Windows.Forms.FormWindowState.Normal
            Me.CenterToScreen()
        Else
            Me.WindowState = Windows.Forms.FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub

    'entra el ratón
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        ' The hidden panels inside phide only hold the two close images. They must keep their
        ' BackgroundImage even though they are never shown.
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub

    'sale el ratón
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' The caller receives OK from ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
