''' <summary>
''' A settings window that the user drags by its pmenu1 or titulo area and that translates its
''' captions and centres itself when it loads. It never closes or switches mode by itself: the close
''' and accept buttons only raise SOLICITUD_CIERRE, and changes to the execution-mode options raise
''' SOLICITUD_CAMBIO_MODO unless NO_UPDATE is set. Nothing in this class resets these public flags,
''' so code outside it has to read and clear them. The shortcut checkboxes pass their checked state
''' straight to Sistema.
''' </summary>
Public Class configuration
    ''' <summary>
    ''' True only between a mouse down and the next mouse up on pmenu1 or titulo, so MoveForm
    ''' ignores plain hovering.
    ''' </summary>
    Dim Moviendose As Boolean = False
    ''' <summary>
    ''' Records whether the grab offset has been captured for the current drag; mouse up clears it
    ''' so the next drag captures a new offset.
    ''' </summary>
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0
    Public SOLICITUD_CIERRE As Boolean = False
    Public SOLICITUD_CAMBIO_MODO As Boolean = False
    ''' <summary>
    ''' While True, changes to modoExec1 or modoExec2 do not raise SOLICITUD_CAMBIO_MODO, so code
    ''' can set those options without it counting as a user request.
    ''' </summary>
    Public NO_UPDATE As Boolean = False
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
    ''' <summary>
    ''' Permite mover el Formulario de la aplicación.
    ''' </summary>
    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Any exception is swallowed, which only skips that one drag step.
        Try
            If Moviendose Then
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' Mouse coordinates are relative to the grabbed control, which moves with the
                ' form. For example, if the grab was at (10,5) and the pointer is now at (14,5),
                ' the form shifts 4 pixels right, and the pointer is back near (10,5) relative to
                ' the control.
                Location = New Point((e.X + Location.X) - posicionInicialCursorX, (e.Y + Location.Y) - posicionInicialCursorY)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub cerrar()
        SOLICITUD_CIERRE = True
    End Sub
    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Restoring from maximized also recentres the window rather than returning it to its
        ' previous position.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Me.CenterToScreen()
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
    Private Sub OPC_Shortcut1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPC_Shortcut1.CheckedChanged
        ' CheckedChanged also fires when Checked is set from code, so loading saved values here
        ' calls into Sistema as well.
        Sistema.shortcuts_Escritorio(OPC_Shortcut1.Checked)
    End Sub
    Private Sub OPC_Shortcut2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPC_Shortcut2.CheckedChanged
        Sistema.shortcuts_InicioRapido(OPC_Shortcut2.Checked)
    End Sub
    Private Sub OPC_Shortcut3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPC_Shortcut3.CheckedChanged
        Sistema.shortcuts_InicioWin(OPC_Shortcut3.Checked)
    End Sub
    Sub centrar()
        ' TopMost is set outside the Try, so the window stays on top even if centring fails.
        Me.TopMost = True
        Try
            Me.CenterToScreen()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub modoExec1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modoExec1.CheckedChanged
        If NO_UPDATE = False Then
            SOLICITUD_CAMBIO_MODO = True
        End If
    End Sub
    Private Sub modoExec2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modoExec2.CheckedChanged
        If NO_UPDATE = False Then
            SOLICITUD_CAMBIO_MODO = True
        End If
    End Sub
    Private Sub configuration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are translated before centring, while the form loads.
        traducir()
        centrar()
    End Sub
    Private Sub btnAceptar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        SOLICITUD_CIERRE = True
    End Sub
    Sub traducir()
        ' Each caption is handed to idioma.traducir with False. A newly added captioned control
        ' stays untranslated unless it is added to this list.
        idioma.traducir(Me.titulo.Text, False)
        idioma.traducir(Me.Label1.Text, False)
        idioma.traducir(Me.Label2.Text, False)
        idioma.traducir(Me.Label3.Text, False)
        idioma.traducir(Me.Label4.Text, False)
        idioma.traducir(Me.modoExec1.Text, False)
        idioma.traducir(Me.modoExec2.Text, False)
        idioma.traducir(Me.MONITORIZACION_ACTIVADA.Text, False)
        idioma.traducir(Me.OCULTAR_AUTOMATICAMENTE.Text, False)
        idioma.traducir(Me.BACKUP_AUTOMATICO.Text, False)
        idioma.traducir(Me.MOSTRAR_GLOBO.Text, False)
        idioma.traducir(Me.OPC_Shortcut1.Text, False)
        idioma.traducir(Me.OPC_Shortcut2.Text, False)
        idioma.traducir(Me.OPC_Shortcut3.Text, False)
        idioma.traducir(Me.btnAceptar.Text, False)
    End Sub

End Class
