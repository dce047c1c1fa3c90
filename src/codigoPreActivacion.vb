''' <summary>
''' Shows a pre-activation code and lets the user copy, accept or close it. On load the code is
''' fetched into the text box. Copying puts it on the clipboard and shows a translated message.
''' Accept returns OK to the caller and close returns Cancel. Dragging pmenu1 or titulo moves the
''' window: MouseDown starts a drag, the first MouseMove records where the control was grabbed, and
''' MouseUp resets both flags for the next drag.
''' </summary>
Public Class codigoPreActivacion

    ''' <summary>
    ''' True from MouseDown to MouseUp on pmenu1 or titulo; MoveForm does nothing while it is false.
    ''' </summary>
    Private Moviendose As Boolean = False
    Private PrimerMov As Boolean = False
    ''' <summary>
    ''' Grab offset inside the pressed control, captured once per drag when PrimerMov is still
    ''' false.
    ''' </summary>
    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0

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

    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)

        Try
            If Moviendose Then
                If Not PrimerMov Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e.X is relative to the control, so the form shifts by the cursor's drift from
                ' the grab point: grabbed at X=10, event at X=15 and Location.X=100 give 105.
                Me.Location = New Point((e.X + Location.X) - posicionInicialCursorX, (e.Y + Location.Y) - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub


    Public Sub cerrar()
        ' On a form shown with ShowDialog, setting DialogResult closes it and hands Cancel to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (Me.WindowState = FormWindowState.Maximized) Then

            Me.WindowState = FormWindowState.Normal
            CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Private Sub codigoPreActivacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Input is blocked while the code is fetched.
        Me.Enabled = False
        codigo.Text = ""
        codigo.Text = Activacion.getCodigoPreactivacion
        Me.Enabled = True
    End Sub

    Private Sub btnAceptar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        Try

            ' If SetText throws, the empty Catch skips the message, so the user sees nothing.
            My.Computer.Clipboard.SetText(codigo.Text, TextDataFormat.Text)
            MsgBox(idioma.traducir("Código copiado al portapapeles, utiliza 'Ctrl+V' para pegar el código y envíanoslo a nuestra dirección de soporte técnico:", False) + vbCr + vbCr + "ayuda@soporte.example", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, idioma.traducir("Aviso", False))
        Catch ex As Exception
        End Try

    End Sub
End Class
