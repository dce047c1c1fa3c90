''' <summary>
''' A dialog that shows a given title and message with one of four icons picked by a type number,
''' and that the user can drag by the form, icon, title or message. Mouse-down on any of these sets
''' the dragging flag, each move passes through MoveForm, and mouse-up clears both flags so the next
''' drag records a fresh grab point. btnX and btn0 set DialogResult to Cancel, and btn1 sets it to
''' OK.
''' </summary>
Public Class myMsgBox
    Private Moviendose As Boolean = False
    Private PrimerMov As Boolean = False
    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0

    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles icono.MouseDown, Me.MouseDown, titulo.MouseDown, mensaje.MouseDown
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles icono.MouseUp, Me.MouseUp, titulo.MouseUp, mensaje.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles icono.MouseMove, Me.MouseMove, titulo.MouseMove, mensaje.MouseMove
        MoveForm(e)
    End Sub

    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                ' The grab point is taken only on the first move of each drag, in coordinates of
                ' the control that was pressed, which keeps receiving the moves until release.
                If Not PrimerMov Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' Moving the form brings the cursor back to the grab point, so e minus the grab
                ' point is the motion since the last event: a grab at (10,5) and a move to (14,5)
                ' shift the form 4 pixels right.
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub New(ByVal tipo As Integer, ByVal t As String, ByVal m As String)

        ' La llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        ' Muestra el titulo y el mensaje recibido

        titulo.Text = t
        mensaje.Text = m

        ' A type other than 1 to 4 leaves the designer's icon and btn0 visibility unchanged, and
        ' only type 4 shows btn0.
        If tipo = 1 Then
            icono.Image = i1.Image
            btn0.Visible = False

        ElseIf tipo = 2 Then

            icono.Image = i2.Image
            btn0.Visible = False

        ElseIf tipo = 3 Then

            icono.Image = i3.Image
            btn0.Visible = False
        ElseIf tipo = 4 Then

            icono.Image = i4.Image
            btn0.Visible = True
        End If

    End Sub

    Private Sub btnX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnX.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

''' <summary>Tipo de mensaje de myMsgBox (primer argumento de mybox).</summary>
Public Enum Msg
    ''' <summary>
    ''' These values match type numbers 1 and 2 taken by the constructor.
    ''' </summary>
    information = 1
    err = 2
End Enum
