''' <summary>
''' A dialog form that the user drags by its titulo or pmenu1 controls and closes through
''' DialogResult. The accept button returns OK, and the close button returns Cancel through cerrar.
''' Dragging passes through MouseDown, then MouseMove, then MouseUp, and these share the Moviendose
''' and PrimerMov flags and a saved cursor anchor.
''' </summary>
Public Class cambioDeNombre


    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

    Private Sub arrastre_MouseDown( _
    ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles titulo.MouseDown, pmenu1.MouseDown
        Moviendose = True
    End Sub
    Private Sub arrastre_MouseUp( _
    ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles titulo.MouseUp, pmenu1.MouseUp
        Moviendose = False
        ' Clearing PrimerMov makes the next drag capture a fresh anchor, so one drag's offset
        ' never carries into another.
        PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove( _
    ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles titulo.MouseMove, pmenu1.MouseMove
        MoveForm(e)
    End Sub

    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                ' The anchor is taken at the first move after pressing, not at MouseDown, and is
                ' the cursor position inside the grabbed control.
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e.X is relative to the control, so a move from anchor 10 to 15 shifts the form
                ' right by 5. Once the form follows, the cursor is back at 10 within the control.
                Location = New Drawing.Point( _
                e.X + Me.Location.X - posicionInicialCursorX, _
                e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub cerrar()
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If WindowState = WindowState.Maximized Then
            WindowState = WindowState.Normal
            CenterToScreen()
        Else
            WindowState = WindowState.Maximized
        End If
    End Sub
    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        Me.cerrar()
    End Sub

    Private Sub btncls_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        ' The close button's hover look is copied from the images of the icls1 and icls0 controls.
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Private Sub btnAceptar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
