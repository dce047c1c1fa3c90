''' <summary>
''' A small credits window that the user can drag by its title or panel, close through a custom
''' close button with hover images, and open a web address from a link. Mouse-down on either drag
''' surface sets a flag, mouse-move shifts the form by the cursor's offset from the point first
''' grabbed, and mouse-up clears both flags so the next drag records a fresh grab point.
''' </summary>
Public Class creditos
    ''' <summary>
    ''' Moviendose is true from a mouse-down to the next mouse-up on a drag surface; PrimerMov marks
    ''' that this drag's grab point has been recorded.
    ''' </summary>
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

    Private Sub arrastre_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseDown, pmenu1.MouseDown
        Moviendose = True
    End Sub
    Private Sub arrastre_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseUp, pmenu1.MouseUp
        Moviendose = False
        ' Clearing PrimerMov makes the next drag record a new grab point.
        PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseMove, pmenu1.MouseMove
        MoveForm(e)
    End Sub
    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If (Moviendose) Then
                ' e.X and e.Y are relative to the control, which moves with the form. For example,
                ' grabbed at X 10 with the form at 100, the cursor at X 15 moves the form to 15 +
                ' 100 - 10 = 105, putting the grab point back under the cursor.
                If (PrimerMov = False) Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub cerrar()
        ' When the form was opened with ShowDialog, setting DialogResult closes it and returns
        ' Cancel to the caller.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        Me.cerrar()
    End Sub

    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        ' The hover and normal images come from icls1 and icls0, so changing those controls'
        ' images changes the button's look.
        Me.btnClose.BackgroundImage = Me.icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        Me.btnClose.BackgroundImage = Me.icls0.BackgroundImage
    End Sub

    Private Sub link_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link.Click
        abrirRuta("http://www.northwindstudio.example")
    End Sub

    Private Sub link_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link.MouseHover
        link.ForeColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub link_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link.MouseLeave
        ' Leaving restores white, undoing the hover colour.
        link.ForeColor = System.Drawing.Color.White
    End Sub
End Class
