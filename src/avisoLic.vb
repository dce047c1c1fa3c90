' A license notice dialog that the user can drag by its title area, and that offers buying a
' license, viewing a pre-activation code, loading a license file, continuing or closing. When
' conectado() is true at construction, it downloads a rates image to a temp file and widens the
' form to show it in pnews. A failed download, an exception or an offline state keeps the form at
' minimum width with that panel hidden. Activation checks the chosen file with evaluarLicencia
' before copying it over the machine's license file and closing with OK.
Imports Phoenix.Graphics.Color
Imports Phoenix.Graphics.Positioning.Sides

Public Class avisoLic

    '1- Variables mover ventana
    Dim Moviendose As Boolean = False
    ''' <summary>
    ''' Marks that the grab offset for the current drag has been captured; mouse up resets it so
    ''' each new drag captures again.
    ''' </summary>
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

    '************* MOVER VENTANA ********************************************
    Private Sub arrastre_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseDown, pmenu1.MouseDown
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseUp, pmenu1.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove
        MoveForm(e)
    End Sub

    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose Then
                If Not PrimerMov Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = CInt(e.Y)
                End If
                ' e is relative to the dragged control, which moves with the form, so the grab
                ' offset is subtracted. For example, grabbing at e.X=10 with the form at X=100 and
                ' then moving to e.X=15 gives 15+100-10=105, a 5 pixel shift that keeps the grab
                ' point under the cursor.
                Me.Location = New Point((e.X + Location.X) - posicionInicialCursorX, (CInt(e.Y) + Location.Y) - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub
    '************************************************************************

    Public Sub cerrar()
        ' Setting DialogResult closes a form shown with ShowDialog, and Cancel tells the caller
        ' the notice was dismissed.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
    Private Sub btnMin_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            ' Re-centers after restoring, because the window returns to its normal size at its old
            ' position.
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized

        End If
    End Sub


    Private Sub btnCls_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        Me.cerrar()
    End Sub
    Private Sub btncls_MouseEnter(sender As Object, e As System.EventArgs) Handles btnClose.MouseEnter
        ' Borrows the hover image from the icls1 control; leaving restores the image from icls0.
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(sender As Object, e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        If conectado() Then
            ' Widens to MaximumSize to make room for the pnews panel, and narrows again if the
            ' image can't be shown.
            Me.Width = MaximumSize.Width
            pnews.Visible = True
            'Obtener imagen de las tarifas
            Try
                ' GetTempFileName creates a uniquely named empty file that the download dialog
                ' fills.
                Dim tempFile As String = My.Computer.FileSystem.GetTempFileName()
                Dim wc As New myDownloadDialog("http://www.tiendalicencias.example/ComprarLicencia/Prometeo/prometeo_tarifas.jpg", tempFile, True, False, False)
                If wc.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    tarifas.Load(tempFile)
                Else
                    Me.Width = Me.MinimumSize.Width
                    pnews.Visible = False
                End If
            Catch ex As Exception
                Me.Width = Me.MinimumSize.Width
                pnews.Visible = False
            End Try
        Else
            Me.Width = Me.MinimumSize.Width
            pnews.Visible = False
        End If

        ' Runs after InitializeComponent so each caption still holds its designer text, which is
        ' used as the translation key.
        Call cargarIdioma()
        Me.CenterToScreen()

    End Sub
    'Cargar idioma de este formulario
    Public Sub cargarIdioma()
        ' Passes the current caption as the key, so a second call would translate text that is
        ' already translated.
        titulo.Text = traducir(titulo.Text, False)
        btn1.Text = traducir(btn1.Text, False)
        btn2.Text = traducir(btn2.Text, False)
        btn3.Text = traducir(btn3.Text, False)
        btn4.Text = traducir(btn4.Text, False)

    End Sub
    Public Sub volver()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Public Sub activarPrograma()
        Try

            Dim openFileDialog1 As New OpenFileDialog
            openFileDialog1.FileName = ""
            openFileDialog1.Filter = traducir("Archivo de Licencia", False) & " (*.prLicense)|*.prLicense"
            openFileDialog1.Title = traducir("Selecciona el archivo de licencia", False)
            openFileDialog1.InitialDirectory = "C:\"
            openFileDialog1.Multiselect = False
            If openFileDialog1.ShowDialog() = DialogResult.OK Then
                ' The file is validated before the copy, and the copy overwrites any license
                ' already at getArchivoLicEquipo().
                If evaluarLicencia(openFileDialog1.FileName) Then
                    My.Computer.FileSystem.CopyFile(openFileDialog1.FileName, getArchivoLicEquipo(), True)
                    mybox(Msg.information, traducir("LICENCIA CORRECTA", False), traducir("Gracias por activar el programa.", False))
                    ' Closes with OK only after a successful copy; an invalid file shows an error
                    ' and leaves the dialog open.
                    Me.volver()
                Else
                    mybox(Msg.err, traducir("LICENCIA INCORRECTA", False), traducir("El archivo de licencia seleccionado no es valido para este equipo.", False))
                End If
            End If
        Catch ex As Exception
            ' Any exception from the file dialog, the validation or the copy is routed to
            ' criticalError.
            Call criticalError()
        End Try
    End Sub

    Private Sub tarifas_Click(sender As Object, e As EventArgs) Handles tarifas.Click
        ComprarLicencia()
    End Sub

    ''' <summary>
    ''' btn4 returns OK without activating, the same result a successful activation gives.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btn4.Click
        Me.volver()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btn3.Click
        Me.activarPrograma()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Call ComprarLicencia()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles btn2.Click
        Call VerCodigoPreactivacion()
    End Sub
End Class
