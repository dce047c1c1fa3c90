Imports System.IO

Public Class newGames

#Region "Variables"

    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0
    Dim TIPO_ELEMENTO As String = ""
    Public solicitarAddEjecutable As String = ""

#End Region
    
    Private Sub arrastre_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub

    Private Sub arrastre_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove
        MoveForm(e)
    End Sub

    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose = True Then
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub

#Region "Acciones del panel"
#Region "Sub cerrar"
    Public Sub cerrar()
        If listaN.Items.Count = 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            If MsgBox("¿Deseas descartar los títulos seleccionados?", MsgBoxStyle.YesNo, "Aviso") = MsgBoxResult.Yes Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
        End If
    End Sub
#End Region
#Region "Botón minimizar"
    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region
#Region "Botón maximizar"
    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
#End Region
#Region "Boton Cerrar"
    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub

    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub
#End Region
#End Region


    Public Sub New(ByVal TIPO_E As String)
        InitializeComponent()
        TIPO_ELEMENTO = TIPO_E
    End Sub

    Private Sub newGames_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Me.TIPO_ELEMENTO = "juego" Then
            titulo.Text = idioma.traducir("Nuevos juegos", False)
            btnAdd.Text = idioma.traducir("Añadir un juego..", False)
        Else
            titulo.Text = idioma.traducir("Nuevos programas", False)
            btnAdd.Text = idioma.traducir("Añadir un programa..", False)
        End If
        '-----------------------------------------------------------
        tcontrol.Enabled = True
        addJuegoPrograma(Me.solicitarAddEjecutable)
    End Sub

    Private Sub tcontrol_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tcontrol.Tick
        If listaN.Items.Count > 0 Then btnAceptar.Visible = True Else btnAceptar.Visible = False
    End Sub

    Private Sub btnAdd_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles btnAdd.LinkClicked
        addJuegoPrograma("")
    End Sub

    Private LASTDIR As String = ""
    Public Sub addJuegoPrograma(Optional ByVal Solicitud_Ejecutable_Mas_Nombre As String = "")
        Me.Opacity = Sistema.OPACIDAD_MINIMA
        Dim datos As String()
        Dim archivo, texto, i_texto, g_texto As String
        Dim eT As String = ""
        Dim archivo_seleccionado As String = ""

        If Solicitud_Ejecutable_Mas_Nombre.Contains("·") Then
            datos = Solicitud_Ejecutable_Mas_Nombre.Split("·")
            archivo_seleccionado = datos(0)
            eT = datos(1)
        End If

        If Solicitud_Ejecutable_Mas_Nombre.ToLower.StartsWith("steam://") Then
            archivo_seleccionado = Solicitud_Ejecutable_Mas_Nombre
            eT = Solicitud_Ejecutable_Mas_Nombre.Replace("steam://rungameid/", "")
        End If

        If My.Computer.FileSystem.FileExists(archivo_seleccionado) = False And archivo_seleccionado.ToLower.StartsWith("steam://") = False Then
            'abrir ventana--------------------------------------------------------------------------------
            Dim cdialog As New OpenFileDialog
            cdialog.FileName = ""
            cdialog.Title = idioma.traducir("Selecciona un archivo ejecutable:", False)
            cdialog.Filter = idioma.traducir("Ejecutables ", False) + "*.exe)|*.exe"
            cdialog.Multiselect = False
            If My.Computer.FileSystem.DirectoryExists(Me.LASTDIR) Then cdialog.InitialDirectory = Me.LASTDIR Else cdialog.InitialDirectory = "C:\"

            If cdialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                archivo_seleccionado = cdialog.FileName
            Else
                archivo_seleccionado = ""
                Me.Opacity = 1
                Exit Sub
            End If
        End If

        Me.LASTDIR = Path.GetDirectoryName(archivo_seleccionado)
        archivo = archivo_seleccionado
        texto = ""
        i_texto = ""
        g_texto = ""

        If eT <> "" Then
            texto = eT
        Else
            texto = Path.GetFileNameWithoutExtension(archivo)
        End If

        If listaF.Items.Contains(archivo) = False Then
            listaF.Items.Add(archivo)
            listaN.Items.Add(texto)
            listaI.Items.Add(i_texto)
            listaG.Items.Add(g_texto)
        End If

        If cargarUltimaFicha() = False Then
            Dim ultima As Integer = listaF.Items.Count - 1
            listaF.Items.RemoveAt(ultima)
            listaN.Items.RemoveAt(ultima)
            listaI.Items.RemoveAt(ultima)
            listaG.Items.RemoveAt(ultima)
        End If

        Me.Opacity = 1
    End Sub

    Private Sub listaN_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles listaN.MouseDoubleClick
        If listaN.SelectedIndex = -1 Then Exit Sub

        Dim ficha As New configGame
        ficha.VER_BORRAR = False
        Dim idx As Integer = listaN.SelectedIndex
        Dim nombre As String = listaN.Items(idx).ToString
        Dim file As String = listaF.Items(idx).ToString
        Dim iconos As String = listaI.Items(idx).ToString
        Dim generos As String = listaG.Items(idx).ToString
        ficha.cargarFicha(file, nombre, iconos, "")
        Dim Resultado As DialogResult = ficha.ShowDialog
        If Resultado = Windows.Forms.DialogResult.OK Then
            Sistema.actualizarFICHA(ficha.tNOMBRE.Text, file, ficha.tFILE.Text, ficha.tIMAGEN.Text, ficha.tGENEROS.Text, False)
        ElseIf Resultado = Windows.Forms.DialogResult.Abort Then
            Sistema.actualizarFICHA(ficha.tNOMBRE.Text, file, ficha.tFILE.Text, ficha.tIMAGEN.Text, ficha.tGENEROS.Text, True)
        End If
    End Sub

    Public Function cargarUltimaFicha() As Boolean
        If listaN.Items.Count = 0 Then Exit Function
        'nueva ficha
        Dim ficha As New configGame
        ficha.VER_BORRAR = False
        ficha.tNOMBRE.AutoCompleteSource = AutoCompleteSource.CustomSource
        ficha.tNOMBRE.AutoCompleteMode = AutoCompleteMode.Suggest
        For i As Integer = 0 To listaN.Items.Count - 1
            ficha.tNOMBRE.AutoCompleteCustomSource.Add(listaN.Items(i).ToString)
        Next
        '---------------------------------------------------
        Dim Idx As Integer = listaN.Items.Count - 1
        Dim nombre As String = listaN.Items(Idx).ToString
        Dim file As String = listaF.Items(Idx).ToString
        Dim iconos As String = listaI.Items(Idx).ToString
        Dim generos As String = listaG.Items(Idx).ToString
        ficha.cargarFicha(file, nombre, iconos, generos)

        Dim Resultado As DialogResult = ficha.ShowDialog
        If Resultado = Windows.Forms.DialogResult.OK Then
            Sistema.actualizarFICHA(ficha.tNOMBRE.Text, file, ficha.tFILE.Text, ficha.tIMAGEN.Text, ficha.tGENEROS.Text, False)
            listaN.Items.RemoveAt(Idx)
            listaN.Items.Insert(Idx, ficha.tNOMBRE.Text)
            Return True
        ElseIf Resultado = Windows.Forms.DialogResult.Abort Then
            Sistema.actualizarFICHA(ficha.tNOMBRE.Text, file, ficha.tFILE.Text, ficha.tIMAGEN.Text, ficha.tGENEROS.Text, True)
            listaN.Items.RemoveAt(Idx)
            listaN.Items.Insert(Idx, ficha.tNOMBRE.Text)
            Return True
        Else
            Return False
        End If
        '----------------------------------------------------------
    End Function

    Private Sub btnAceptar_Click_1(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
