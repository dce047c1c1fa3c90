''' <summary>
''' A dialog that shows the caption and message passed to its constructor and reports OK from the
''' accept button or Cancel from the close button through DialogResult. Pressing on pmenu1 or titulo
''' starts a drag, each mouse move shifts the window, and releasing ends it so the next drag starts
''' fresh. The close button swaps its image between icls1 and icls0 as the cursor enters and leaves.
''' </summary>
Public Class passBox
    Dim Moviendose As Boolean = False
#Region "Sistema"
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

#Region "Arrastrar el Formulario"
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
    'Arrastrar formulario controlado ;)

    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                ' The grab point is recorded only on the first move of each drag; MouseUp clears
                ' PrimerMov so the next drag records a new one.
                If Not PrimerMov Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e.X is relative to the control, which moves with the form, so offsetting by the
                ' grab point keeps that point under the cursor: grabbed at X=10, cursor at X=15
                ' moves the form 5 pixels right.
                Me.Location = New Point((e.X + Me.Location.X) - posicionInicialCursorX, (e.Y + Me.Location.Y) - posicionInicialCursorY)
            End If
        Catch ex As Exception
            'hubo un error.
        End Try

    End Sub

#End Region

#Region "cerrar"
    Sub cerrar()
        ' On a form shown with ShowDialog, setting DialogResult closes it.
        Me.DialogResult = DialogResult.Cancel
    End Sub
#End Region

#Region "Minimizar"
    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub


#End Region
#Region "Maximizar"
    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            ' Restoring recenters the window instead of returning to its earlier position.
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub
#End Region

#Region "CerrarMiniMaximizar"
    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        Me.btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        Me.btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub
#End Region

#End Region
    ''' <summary>
    ''' InitializeComponent must run first so that titulo and mensaje exist before their text is
    ''' set.
    ''' </summary>
    Sub New(ByVal titVentana As String, ByVal menVentana As String)
        InitializeComponent()
        Me.titulo.Text = titVentana
        Me.mensaje.Text = menVentana
    End Sub

    Private Sub btnAceptar_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
