''' <summary>
''' A list-item control that shows a title, an upper-cased genre and an image loaded in the
''' background; INICIALIZAR must run first to store the four values and fill the labels. Resting on
''' or entering the title, genre or image sets i2's image as the background of p1 and p2 and turns
''' the title white; leaving sets i1's image and silver. Clicking any of the three copies the stored
''' associated file into the shared SOLICITUD_FICHA.
''' </summary>
Public Class elemLista

    Dim COLOR_FONDO_SEL_0 As Color = Color.Transparent, COLOR_FONDO_SEL_1 As Color = Color.FromArgb(255, 10, 80, 130)

    Dim TITULO As String = "", IMAGEN As String = "", FILE_ASO As String = "", GENERO As String = "" 

    Public Sub INICIALIZAR(ByVal t As String, ByVal i As String, ByVal f As String, ByVal g As String)

        Me.BackColor = Color.Transparent
        ' With mnemonics off, an ampersand in a title or genre is shown as text instead of
        ' becoming an access-key underline.
        tituloElem.UseMnemonic = False
        genElem.UseMnemonic = False

        TITULO = t
        IMAGEN = i
        FILE_ASO = f
        GENERO = g

        Try
            ' LoadAsync returns before the image arrives, so this Try only covers errors thrown
            ' while starting the load.
            img.LoadAsync(IMAGEN)
        Catch ex As Exception
        End Try

        tituloElem.Text = TITULO
        ' The two trailing spaces are added on purpose, e.g. "rpg" is shown as "RPG  ".
        genElem.Text = GENERO.ToUpper & "  "

    End Sub

    Public Sub SELECCIONAR_SI()
        p1.BackgroundImage = i2.Image
        p2.BackgroundImage = i2.Image
        tituloElem.ForeColor = Color.White
    End Sub

    Public Sub SELECCIONAR_NO()
        p1.BackgroundImage = i1.Image
        p2.BackgroundImage = i1.Image
        tituloElem.ForeColor = Color.Silver
    End Sub

    Private Sub titulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tituloElem.Click
        SOLICITUD_FICHA = FILE_ASO
    End Sub

    Private Sub genero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genElem.Click
        SOLICITUD_FICHA = FILE_ASO
    End Sub

    Private Sub img_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles img.Click
        SOLICITUD_FICHA = FILE_ASO
    End Sub

    ''' <summary>
    ''' The labels use MouseHover, which fires only after the pointer rests, while the image uses
    ''' MouseEnter, which fires at once.
    ''' </summary>
    Private Sub tituloJuego_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tituloElem.MouseHover, genElem.MouseHover
        SELECCIONAR_SI()
    End Sub

    Private Sub tituloJuego_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tituloElem.MouseLeave, genElem.MouseLeave
        SELECCIONAR_NO()
    End Sub

    Private Sub img_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles img.MouseEnter
        SELECCIONAR_SI()
    End Sub

    Private Sub img_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles img.MouseLeave
        SELECCIONAR_NO()
    End Sub

End Class
