''' <summary>
''' A borderless-style dialog the user drags by pressing and moving the mouse over pmenu1 or titulo:
''' MouseDown arms the drag, the first MouseMove records the grab point, each later move shifts
''' Location, and MouseUp disarms it. btnAceptar and btnClose end the dialog with OK or Cancel, and
''' btnClose swaps images from icls1 and icls0 on hover.
''' </summary>
Public Class capturas
    Dim Moviendose As Boolean = False
    ''' <summary>
    ''' Set on the first move of each drag so the grab point is recorded once, and cleared on
    ''' MouseUp so the next drag records it afresh.
    ''' </summary>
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

    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove
        MoveForm(e)
    End Sub


    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Not Moviendose Then Return
            If PrimerMov = False Then
                PrimerMov = True
                posicionInicialCursorX = e.X
                posicionInicialCursorY = e.Y
            End If
            ' e is relative to the dragged control, which moves with the form, so the shift equals
            ' the cursor's offset from the grab point: grabbed at X=10, an event at X=15 moves the
            ' form 5 pixels right.
            Location = New Point(e.X + Location.X - posicionInicialCursorX, e.Y + Location.Y - posicionInicialCursorY)

        Catch ex As Exception

        End Try
    End Sub
    Sub cerrar()
        ' On a form shown modally, setting DialogResult closes it with that result.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
            ' Leaving the maximized state recenters the form instead of keeping its earlier
            ' position.
            CenterToScreen()
        Else
            WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub btnCls_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub
    Private Sub btnAceptar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
