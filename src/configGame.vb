Public Class configGame
    ''' <summary>
    ''' True only between mouse down and mouse up on the drag handles. PrimerMov records whether the
    ''' current drag has captured its anchor point yet.
    ''' </summary>
    Private Moviendose As Boolean = False
    Private PrimerMov As Boolean = False
    ''' <summary>
    ''' Cursor position inside the drag handle when the drag started. It is declared without a type,
    ''' so it is held as Object.
    ''' </summary>
    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0
    ''' <summary>
    ''' Set in Load to the translated word for game or program. It is inserted into every prompt and
    ''' error message.
    ''' </summary>
    Private TIPO_FICHA As String = ""
    ''' <summary>
    ''' Read only in Load, so it must be set before the form is shown to take effect.
    ''' </summary>
    Public VER_BORRAR As Boolean = False
    ''' <summary>
    ''' Launch parameters that aceptar saves. The string "NULL" (compared without case in the link
    ''' handler) is the no-parameters marker.
    ''' </summary>
    Public PARAMETROS_ACTUAL As String = "NULL"
    ''' <summary>
    ''' Shared by both file pickers, so the image picker opens in the folder last used for the
    ''' executable, and the reverse.
    ''' </summary>
    Private LASTDIR As String = ""

    ''' <summary>
    ''' Both the panel and the title label act as drag handles.
    ''' </summary>
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown
        Moviendose = True
    End Sub

    ''' <summary>
    ''' Clearing PrimerMov makes the next drag capture a fresh anchor.
    ''' </summary>
    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove
        MoveForm(e)
    End Sub

    ''' <summary>
    ''' The first move of a drag stores the cursor offset inside the handle. Each later move shifts
    ''' the form by how far the cursor has drifted from that offset. e.X is relative to the handle,
    ''' which moves with the form, so the anchor stays valid. Example: anchor (10,5), cursor at
    ''' (14,5), and the form moves 4 px right. Exceptions are ignored.
    ''' </summary>
    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If (Moviendose = True) Then
                If (PrimerMov = False) Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                Me.Location = New Point((e.X + Location.X - posicionInicialCursorX), e.Y + Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Setting DialogResult closes the modal form and tells the caller nothing was accepted.
    ''' </summary>
    Public Sub cerrar()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = Windows.Forms.FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Restoring from maximized also recenters the form on the screen.
    ''' </summary>
    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (Me.WindowState = Windows.Forms.FormWindowState.Maximized) Then
            Me.WindowState = Windows.Forms.FormWindowState.Normal
            CenterToScreen()
        Else
            Me.WindowState = Windows.Forms.FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        Me.cerrar()
    End Sub

    ''' <summary>
    ''' Hover effect: the image is copied from the hidden picture boxes icls1 and icls0.
    ''' </summary>
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    ''' <summary>
    ''' The mode comes from the data file name. A file named "games" (any case, any extension, e.g.
    ''' Games.dat) gives game mode. Any other name gives program mode, which fixes the genre to
    ''' PROGRAMA and disables genre editing.
    ''' </summary>
    Private Sub configGame_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If VER_BORRAR = True Then
            iconoEliminar.Visible = True
            btnEliminar.Visible = True
        Else
            iconoEliminar.Visible = False
            btnEliminar.Visible = False
        End If
        If IO.Path.GetFileNameWithoutExtension(fileDATOS).ToLower = "games" Then
            TIPO_FICHA = idioma.traducir("juego")
            titulo.Text = idioma.traducir("Configuración del juego")
            btnEliminar.Text = idioma.traducir("Eliminar ficha del juego")
        Else
            TIPO_FICHA = idioma.traducir("programa")
            titulo.Text = idioma.traducir("Configuración del programa")
            btnEliminar.Text = idioma.traducir("Eliminar ficha del programa")
            tGENEROS.Text = "PROGRAMA"
            tGENEROS.Enabled = False
            LGENEROS.Enabled = False
            btnEditar.Enabled = False
            btnBorrar.Enabled = False
        End If
        ' The link's own text is used as the translation key, so it is translated in place.
        tParametros.Text = idioma.traducir(tParametros.Text)
        If My.Computer.FileSystem.FileExists(tFILE.Text) = False And tFILE.Text.ToLower.StartsWith("steam://") = False Then
            tFILE.Text = ""
        End If
        If tIMAGEN.Text <> "" Then
            If My.Computer.FileSystem.FileExists(tIMAGEN.Text) = False Then
                tIMAGEN.Text = ""
            End If
        End If
        evaluarCampos(True)
    End Sub

    ''' <summary>
    ''' Cleans text in place. It removes the "·" field separator, turns parentheses into spaces, and
    ''' collapses runs of spaces. The loops repeat because one Replace pass on four spaces leaves
    ''' two. Example: "A(B)" becomes "A B ".
    ''' </summary>
    Public Sub filtrarCAD(ByRef texto As String)
        While (texto.Contains("·"))
            texto = texto.Replace("·", "")
        End While

        While (texto.Contains("("))
            texto = texto.Replace("(", " ")
        End While

        While (texto.Contains(")"))
            texto = texto.Replace(")", " ")
        End While

        While (texto.Contains("  "))
            texto = texto.Replace("  ", " ")
        End While
    End Sub

    ''' <summary>
    ''' Rebuilds tGENEROS from cleaned, comma-split entries. An entry survives only if it equals an
    ''' item of LGENEROS exactly (no trimming, so " RPG" is dropped). Duplicates are removed, and
    ''' the rest is rejoined in upper case. Example: "ACCION,RPG,ACCION,xx" gives "ACCION,RPG" when
    ''' the list holds ACCION and RPG. Errors leave whatever text was set so far.
    ''' </summary>
    Public Sub filtrarGENEROS()
        Dim alistagens As ArrayList = New ArrayList
        Try
            Dim texto As String = tGENEROS.Text
            filtrarCAD(texto)
            tGENEROS.Text = texto
            Dim textos() As String = tGENEROS.Text.Split(",")
            For Each GEN In textos
                If GEN <> "" Then
                    If LGENEROS.Items.Contains(GEN) = True Then
                        If alistagens.Contains(GEN) = False Then
                            alistagens.Add(GEN)
                        End If
                    End If
                End If
            Next
            tGENEROS.Text = ""
            Dim GenN As String
            For c As Integer = 0 To alistagens.Count - 1 Step 1
                GenN = alistagens.Item(c).ToString.ToUpper
                If tGENEROS.Text = "" Then
                    tGENEROS.Text = GenN
                Else
                    tGENEROS.Text = tGENEROS.Text + "," + GenN
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each indicator shows its "a" image when the field is missing or invalid and its "b" image
    ''' when it is satisfied. Genre filtering is requested only from Load and aceptar. The
    ''' TextChanged handlers pass False because filtering rewrites tGENEROS.Text, which raises
    ''' TextChanged again.
    ''' </summary>
    Public Sub evaluarCampos(ByVal filtrarGens As Boolean)
        Try
            If tNOMBRE.Text = "" Then
                iPaso1.Image = iPaso1a.Image
            Else
                iPaso1.Image = iPaso1b.Image
            End If
            If filtrarGens = True Then filtrarGENEROS()
            If tGENEROS.Text = "" Then
                iPaso2.Image = iPaso2a.Image
            Else
                iPaso2.Image = iPaso2b.Image
            End If
            If My.Computer.FileSystem.FileExists(tFILE.Text) = False And tFILE.Text.ToLower.StartsWith("steam://") = False Then
                iPaso3.Image = iPaso3a.Image
            Else
                iPaso3.Image = iPaso3b.Image
            End If
            ' The image indicator checks only that the file exists, not that it is a PNG.
            If My.Computer.FileSystem.FileExists(tIMAGEN.Text) = False Then
                iPaso4.Image = iPaso4a.Image
            Else
                iPaso4.Image = iPaso4b.Image
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The genre list is reloaded only when the editor reports True.
    ''' </summary>
    Private Sub btnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditar.Click
        If mostrarEditorGeneros() = True Then
            cargarListaGeneros()
        End If
    End Sub

    Public Sub cargarListaGeneros()
        Sistema.cargarListaGeneros(LGENEROS, True, False, -1)
    End Sub

    ''' <summary>
    ''' Validates in order: name, then genres after filtering (so text with no known genres counts
    ''' as empty), then executable, then image. A missing image can fall back to nd.png in
    ''' d_caratulas after the user confirms. Declining, or having no fallback, returns with the
    ''' dialog still open.
    ''' </summary>
    Public Sub aceptar()
        If tNOMBRE.Text = "" Then
            mybox(Msg.err, idioma.traducir("ERROR"), idioma.traducir("Debes indicar un nombre para el ") + TIPO_FICHA + idioma.traducir(" actual."))
            tNOMBRE.Focus()
        Else
            evaluarCampos(True)
            If tGENEROS.Text = "" Then
                mybox(Msg.err, idioma.traducir("ERROR"), idioma.traducir("Debes indicar un género para el ") + TIPO_FICHA + idioma.traducir(" actual."))
                pGENEROS.Focus()
            ElseIf My.Computer.FileSystem.FileExists(tFILE.Text) = False And tFILE.Text.ToLower.StartsWith("steam://") = False Then
                mybox(Msg.err, idioma.traducir("ERROR"), idioma.traducir("Debes indicar el archivo ejecutable del ") + TIPO_FICHA + ".")
            Else
                ' The name is stored as the first "·"-separated field of a data line, so the
                ' separator is stripped before saving.
                While tNOMBRE.Text.Contains("·")
                    tNOMBRE.Text = tNOMBRE.Text.Replace("·", "")
                End While
                tNOMBRE.Text = normalizar(tNOMBRE.Text)
                If My.Computer.FileSystem.FileExists(tIMAGEN.Text) = False Then
                    If My.Computer.FileSystem.FileExists(d_caratulas + "nd.png") Then
                        If mybox(4, idioma.traducir("ATENCIÓN"), idioma.traducir("No has seleccionado una imagen para el ") + TIPO_FICHA + idioma.traducir(" actual.") + vbCr + vbCr + idioma.traducir("¿Deseas continuar?")) = True Then
                            tIMAGEN.Text = d_caratulas + "nd.png"
                        Else
                            Return
                        End If
                    Else
                        mybox(Msg.err, idioma.traducir("ERROR"), idioma.traducir("Debes seleccionar una imagen para el ") + TIPO_FICHA + idioma.traducir(" actual."))
                        Return
                    End If
                End If
                ' Parameters are saved under the final normalized name, so a rename made in this
                ' dialog stores them under the new name.
                SET_PARAMETROS(tNOMBRE.Text, PARAMETROS_ACTUAL)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub
    ''' <summary>
    ''' Prompts with the stored parameters for the current name, or an empty box when the store
    ''' returns "NULL". InputBox returns an empty string on Cancel, which replaces
    ''' PARAMETROS_ACTUAL.
    ''' </summary>
    Private Sub tParametros_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles tParametros.LinkClicked
        PARAMETROS_ACTUAL = GET_PARAMETROS(tNOMBRE.Text)
        If PARAMETROS_ACTUAL.ToUpper = "NULL" Then
            Dim PA2 As String = GET_PARAMETROS(tNOMBRE.Text)
            If PA2.ToUpper = "NULL" Then
                PARAMETROS_ACTUAL = InputBox("Introduce los parámetros de lanzamiento:", "Parámetros", "")
            Else
                PARAMETROS_ACTUAL = InputBox("Introduce los parámetros de lanzamiento:", "Parámetros", PA2)
            End If
        Else
            PARAMETROS_ACTUAL = InputBox("Introduce los parámetros de lanzamiento:", "Parámetros", PARAMETROS_ACTUAL)
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        seleccionarArchivo()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Choosing an image is allowed only when evaluarLicencia("") succeeds. Otherwise the
        ' unregistered notice is shown.
        If evaluarLicencia("") = True Then
            seleccionarImagen()
        Else
            MostrarAvisoNoRegistrado()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the executable box or the genre box runs the executable check.
    ''' </summary>
    Private Sub tFILE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tFILE.KeyDown, tGENEROS.KeyDown
        If e.KeyCode = Keys.Enter Then
            actualizarArchivo()
        End If
    End Sub

    Private Sub tIMAGEN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tIMAGEN.KeyDown
        If e.KeyCode = Keys.Enter Then
            actualizarImagen()
        End If
    End Sub
    ''' <summary>
    ''' Starts in the current executable's folder if that file exists, otherwise in LASTDIR,
    ''' otherwise in C:\. A chosen file fills the name from its upper-cased base name only when the
    ''' name is empty. Otherwise the existing name is selected.
    ''' </summary>
    Public Sub seleccionarArchivo()
        Dim searchfile As New OpenFileDialog
        searchfile.FileName = ""
        searchfile.Title = idioma.traducir("Selecciona el archivo ejecutable del ") + TIPO_FICHA + ":"
        searchfile.Filter = idioma.traducir("Ejecutables") + " (*.exe)|*.exe"
        searchfile.Multiselect = False
        If My.Computer.FileSystem.FileExists(tFILE.Text) = False Then
            If My.Computer.FileSystem.DirectoryExists(LASTDIR) Then
                searchfile.InitialDirectory = LASTDIR
            Else
                searchfile.InitialDirectory = "C:\"
            End If
        Else
            searchfile.InitialDirectory = System.IO.Path.GetDirectoryName(tFILE.Text)
        End If
        If searchfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            LASTDIR = IO.Path.GetDirectoryName(searchfile.FileName)
            Dim strFilePath As String = searchfile.FileName
            Dim strFilename As String = System.IO.Path.GetFileNameWithoutExtension(strFilePath).ToUpper
            tFILE.Text = strFilePath
            If tNOMBRE.Text = "" Then
                tNOMBRE.Text = normalizar(strFilename)
            Else
                tNOMBRE.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the chosen PNG into d_imagenes, named by LCK of its base name with a lower-case
    ''' extension and overwriting any existing copy, then validates and previews it. Any exception
    ''' along the way shows the invalid-image message.
    ''' </summary>
    Public Sub seleccionarImagen()
        Try
            Dim searchfile As New OpenFileDialog
            searchfile.FileName = ""
            searchfile.Title = idioma.traducir("Selecciona la imagen para este ") + TIPO_FICHA + ":"
            searchfile.Filter = idioma.traducir("Imagenes") + " (*.png)|*.png"
            searchfile.Multiselect = False
            If My.Computer.FileSystem.DirectoryExists(LASTDIR) Then
                searchfile.InitialDirectory = LASTDIR
            Else
                searchfile.InitialDirectory = "C:\"
            End If
            If searchfile.ShowDialog = Windows.Forms.DialogResult.OK Then
                crearDirs()
                LASTDIR = IO.Path.GetDirectoryName(searchfile.FileName)
                Dim strFilePath As String = searchfile.FileName
                Dim strFilename As String = System.IO.Path.GetFileNameWithoutExtension(strFilePath)
                Dim ND As String = LCK(strFilename)
                Dim strFilePathX As String = d_imagenes + ND + System.IO.Path.GetExtension(searchfile.FileName).ToLower
                ' Copying is skipped when the source already is the target path, compared without
                ' case.
                If strFilePath.ToLower <> strFilePathX.ToLower Then
                    My.Computer.FileSystem.CopyFile(strFilePath, strFilePathX, True)
                End If
                Dim nuevoNOMBRE As String = System.IO.Path.GetFileNameWithoutExtension(strFilePathX).ToUpper
                tIMAGEN.Text = strFilePathX
                actualizarImagen()
            End If
        Catch ex As Exception
            mybox(Msg.err, idioma.traducir("ERROR"), idioma.traducir("Debes seleccionar una imagen valida."))
        End Try
    End Sub

    ''' <summary>
    ''' Clears an executable entry that fails the file-or-steam rule after showing the error.
    ''' </summary>
    Public Sub actualizarArchivo()
        If My.Computer.FileSystem.FileExists(tFILE.Text) = False And tFILE.Text.ToLower.StartsWith("steam://") = False Then
            mybox(Msg.err, idioma.traducir("ERROR"), idioma.traducir("Debes seleccionar un archivo ejecutable valido."))
            tFILE.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Accepts only an existing file with a .png extension. Backslashes are turned into the
    ''' platform separator before loading the preview.
    ''' </summary>
    Public Sub actualizarImagen()
        If My.Computer.FileSystem.FileExists(tIMAGEN.Text) = False Or System.IO.Path.GetExtension(tIMAGEN.Text).ToLower <> ".png" Then
            mybox(Msg.err, idioma.traducir("ERROR"), idioma.traducir("Debes seleccionar una imagen valida."))
            tIMAGEN.Text = ""
        Else
            previewCaratula.Load(tIMAGEN.Text.Replace("\", IO.Path.DirectorySeparatorChar))
        End If
    End Sub

    ''' <summary>
    ''' Scans the data file for the first line whose first field matches N without regard to case.
    ''' Field order is name, executable, image key, genres. A match fills the form and returns at
    ''' once. No match, or any read or parse error (for example a line with fewer than four fields),
    ''' fills the form from F, N and G with no image instead. Only that fallback path reloads
    ''' PARAMETROS_ACTUAL. Returns False only if the outer steps fail.
    ''' </summary>
    Public Function cargarFicha(ByVal F As String, ByVal N As String, Optional ByVal I As String = "", Optional ByVal G As String = "") As Boolean
        cargarListaGeneros()
        Try
            crearDirs()
            Try
                Dim linea As String = ""
                Dim datosgame() As String
                Using sr As New System.IO.StreamReader(fileDATOS, System.Text.Encoding.Default, True)
                    Dim ND, FA, NA, ruta1, ruta2 As String
                    Dim generos As String
                    While Not sr.EndOfStream
                        ' Yields to the UI and sleeps about 1 ms for each line, so long files stay
                        ' responsive but load slower.
                        Application.DoEvents()
                        System.Threading.Thread.Sleep(1)
                        linea = sr.ReadLine
                        datosgame = linea.Split("·") '0=NOMBRE 1=FILE 2=IMAGEN 3=GENEROS 
                        ND = datosgame(0)
                        FA = datosgame(1)
                        NA = datosgame(2)
                        generos = datosgame(3)
                        ' NA is built from d_caratulas before cambiarDirs runs, while ruta2 reads
                        ' d_posibles after it.
                        NA = d_caratulas + NA + ".png"
                        If ND.ToLower = N.ToLower Then
                            tFILE.Text = FA
                            tNOMBRE.Text = normalizar(ND)
                            cambiarDirs()
                            ruta1 = NA
                            ruta2 = d_posibles + datosgame(2) + ".png"
                            If My.Computer.FileSystem.FileExists(ruta1) Then
                                tIMAGEN.Text = ruta1
                            ElseIf My.Computer.FileSystem.FileExists(ruta2) Then
                                Try
                                    My.Computer.FileSystem.CopyFile(ruta2, ruta1, True)
                                    tIMAGEN.Text = ruta2
                                Catch ex As Exception
                                    tIMAGEN.Text = ""
                                End Try
                            Else
                                tIMAGEN.Text = ""
                            End If
                            If My.Computer.FileSystem.FileExists(tIMAGEN.Text) Then
                                previewCaratula.Load(tIMAGEN.Text.Replace("\", IO.Path.DirectorySeparatorChar))
                            End If
                            tGENEROS.Text = generos
                            Return True
                        End If
                    End While
                End Using
                tFILE.Text = F
                tNOMBRE.Text = normalizar(N)
                tIMAGEN.Text = ""
                tGENEROS.Text = G
            Catch ex As Exception
                tFILE.Text = F
                tNOMBRE.Text = normalizar(N)
                tIMAGEN.Text = ""
                tGENEROS.Text = G
            End Try
            PARAMETROS_ACTUAL = GET_PARAMETROS(tNOMBRE.Text)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Needs a network connection. This form dims to OPACIDAD_MINIMA while the disponibles search
    ''' runs and returns to full opacity afterwards. On OK, the returned image path is taken. If the
    ''' picked title differs from the current name (ignoring case), the user chooses between the two
    ''' normalized names.
    ''' </summary>
    Public Sub getImagenServidor()
        If My.Computer.Network.IsAvailable = False Then
            mybox(3, idioma.traducir("NO CONECTADO"), idioma.traducir("Ha sido imposible ponerse en contacto con el servidor, no hay red."))
        Else
            Me.Opacity = Convert.ToDouble(Sistema.OPACIDAD_MINIMA)
            Dim disponible = New disponibles
            disponible.busqueda.Text = tNOMBRE.Text
            disponible.TITULO_ACTUAL = tNOMBRE.Text
            If disponible.ShowDialog = Windows.Forms.DialogResult.OK Then
                tIMAGEN.Text = disponible.ULTIMA_IMAGEN
                ' Both images are captured before the preview is replaced. iAntigua holds the
                ' downloaded cover and goes to iNew, and iNueva holds the old preview and goes to
                ' iOld, so each image sits beside its matching name.
                Dim iAntigua As New PictureBox
                Dim iNueva As New PictureBox
                iAntigua.Image = disponible.iAUX.Image
                iNueva.Image = previewCaratula.Image
                If disponible.SELECCIONADO <> "" Then
                    previewCaratula.Image = disponible.iAUX.Image
                    If tNOMBRE.Text.ToUpper <> disponible.SELECCIONADO.ToUpper Then
                        Dim NEW_NOMBRE As String = ""
                        Dim ND As String = ""
                        NEW_NOMBRE = normalizar(disponible.SELECCIONADO)
                        ND = normalizar(tNOMBRE.Text)
                        Dim opcion = New cambioDeNombre
                        opcion.nNew.Text = NEW_NOMBRE
                        opcion.nOld.Text = ND
                        opcion.iNew.Image = iAntigua.Image
                        opcion.iOld.Image = iNueva.Image
                        ' The template is translated first and then %1% (old name) and %2% (new
                        ' name) are filled in, so the translation key stays fixed.
                        opcion.aviso.Text = idioma.traducir("¿ Cambiar nombre [%1%] por [%2%] ?")
                        opcion.aviso.Text = opcion.aviso.Text.Replace("%1%", ND).Replace("%2%", NEW_NOMBRE)
                        If opcion.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' A Cancel in the rename dialog leaves the name unchanged.
                            If opcion.opc1.Checked Then
                                tNOMBRE.Text = NEW_NOMBRE
                            Else
                                tNOMBRE.Text = ND
                            End If
                        End If
                    End If
                End If
            End If
            Me.Opacity = 1.0
        End If
    End Sub


    ''' <summary>
    ''' After confirmation only the Abort result is set. Removing the record is left to the caller.
    ''' </summary>
    Public Sub eliminarFicha()
        Dim mstext As String = idioma.traducir("¿Deseas eliminar la ficha del ") + TIPO_FICHA + idioma.traducir(" actual?")
        If mybox(4, idioma.traducir("AVISO"), mstext) = True Then
            Me.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub btnAdd_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnAdd.LinkClicked
        getImagenServidor()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        getImagenServidor()
    End Sub

    Private Sub btnConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconoEliminar.Click
        eliminarFicha()
    End Sub

    Private Sub btnEliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnEliminar.LinkClicked
        eliminarFicha()
    End Sub

    ''' <summary>
    ''' Appends the clicked genre unless the text already contains it as a substring. For example,
    ''' "ACCION RPG" present blocks adding "RPG". Resetting SelectedIndex to -1 fires this handler
    ''' again, and the guard makes that pass do nothing but refresh the indicators.
    ''' </summary>
    Private Sub LGENEROS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LGENEROS.SelectedIndexChanged
        If LGENEROS.SelectedIndex <> -1 Then
            If tGENEROS.Text.Contains(LGENEROS.Text) = False Then
                If tGENEROS.Text = "" Then
                    tGENEROS.Text = LGENEROS.Text
                Else
                    tGENEROS.Text = tGENEROS.Text + "," + LGENEROS.Text
                End If
            End If
            LGENEROS.SelectedIndex = -1
        End If
        evaluarCampos(False)
    End Sub

    ''' <summary>
    ''' Text edits refresh the indicators without filtering, to avoid rewriting the text while the
    ''' user types.
    ''' </summary>
    Private Sub tNOMBRE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tNOMBRE.TextChanged
        evaluarCampos(False)
    End Sub

    Private Sub tGENEROS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tGENEROS.TextChanged
        evaluarCampos(False)
    End Sub

    Private Sub tFILE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFILE.TextChanged
        evaluarCampos(False)
    End Sub

    Private Sub tIMAGEN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tIMAGEN.TextChanged
        evaluarCampos(False)
    End Sub

    ''' <summary>
    ''' Asks for confirmation, in plural wording when a comma shows several genres, before clearing
    ''' them.
    ''' </summary>
    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click
        If tGENEROS.Text <> "" Then
            Dim MS As String = ""
            If tGENEROS.Text.Contains(",") = True Then
                MS = idioma.traducir("¿Deseas borrar los géneros seleccionados?")
            Else
                MS = idioma.traducir("¿Deseas borrar el género seleccionado?")
            End If
            If mybox(4, idioma.traducir("AVISO"), MS) = True Then
                tGENEROS.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accept runs the full validation in aceptar, which sets OK only on success.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        aceptar()
    End Sub
End Class
