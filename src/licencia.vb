''' <summary>
''' Licence-acceptance dialog. The user drags it by the titulo or pmenu1 controls, and the drag
''' state is kept in the shared fields. btnOk becomes usable only while the confirmacion box is
''' ticked, so the dialog returns OK only after that confirmation. The close and cancel buttons both
''' go through cerrar to return Cancel.
''' </summary>
Public Class licencia

    ''' <summary>
    ''' Moviendose is true from mouse-down to mouse-up. PrimerMov records whether the grip offset
    ''' for the current drag has been captured yet; mouse-up resets it.
    ''' </summary>
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    ''' <summary>
    ''' Cursor position inside the grabbed control at the first move of a drag.
    ''' </summary>
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles titulo.MouseDown, pmenu1.MouseDown
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles titulo.MouseUp, pmenu1.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles titulo.MouseMove, pmenu1.MouseMove
        MoveForm(e)
    End Sub

    Public Sub MoveForm(ByVal e As MouseEventArgs)
        Try
            If (Moviendose) Then
                If (Not PrimerMov) Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e is relative to the control, which moves with the form, so the form moves by
                ' how far the cursor has strayed from the grip. For example, a grip at X=10, a
                ' cursor at X=15 and Location.X=200 give a new X of 205.
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub cerrar()
        ' On a modal form, setting DialogResult closes it.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles confirmacion.CheckedChanged
        ' Unticking disables btnOk again.
        If confirmacion.Checked Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        cerrar()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link.Click
        abrirRuta("http://www.example-studio.example")
    End Sub

    Private Sub Label1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link.MouseHover
        ' MouseLeave restores white.
        link.ForeColor = Color.GreenYellow
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link.MouseLeave
        link.ForeColor = Color.White
    End Sub

End Class
