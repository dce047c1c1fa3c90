Imports Prometeo.ProjectData
Imports Prometeo.Sistema
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form


    Sub cargarGraficoEstadistico()
        verStats.Image = istats1.Image
        ' Without a licence the method returns before the chart is made visible.
        If Activacion.getEstadoLicencia = False Then
            'Si el programa no está registrado, no permitiremos utilizar esta herramienta (al menos por ahora)
            Sistema.MostrarAvisoNoRegistrado()
            Return
        End If

        If goGRAFICO.Visible = False Then
            goGRAFICO.Visible = True
            verStats.Image = istats1.Image
        End If


        ' The chart stays disabled and shows its loading notice until the end of this method.
        goGRAFICO.Enabled = False
        goGRAFICO.showAvisoCarga()

        ' Old regions are cleared first so a reload doesn't stack on top of the previous result.
        goGRAFICO.delRegions()

        Try

            Dim lNombres As New ArrayList
            Dim lGeneros As New ArrayList
            Dim lPosiciones As New ArrayList
            Dim lTiempos As New ArrayList

            Dim lNombresP As New ArrayList
            Dim lGenerosP As New ArrayList
            Dim lPosicionesP As New ArrayList
            Dim lTiemposP As New ArrayList

            'Leemos el fichero de juegos
            Try
                Dim R As New StreamReader(Sistema.f_juegos, System.Text.Encoding.Default, True)
                Dim dataline As String() = Nothing
                While R.EndOfStream = False
                    ' Fields are separated by "·". Lines that don't split into exactly four fields
                    ' are skipped, so a name containing "·" drops its line.
                    dataline = R.ReadLine.Split("·")
                    If dataline.Length = 4 Then
                        ' The four lists are parallel: index i in each belongs to the same line,
                        ' and every later step relies on that alignment.
                        lGeneros.Add(dataline(0))
                        lNombres.Add(dataline(1))
                        lPosiciones.Add(dataline(2))
                        lTiempos.Add(dataline(3))
                    End If
                End While
                R.Close()
            Catch ex As Exception

            End Try
            'leemos el fichero de programas
            Try
                Dim R As New StreamReader(Sistema.f_programas, System.Text.Encoding.Default, True)
                Dim dataline As String() = Nothing
                While R.EndOfStream = False
                    dataline = R.ReadLine.Split("·")
                    If dataline.Length = 4 Then
                        lGenerosP.Add(dataline(0))
                        lNombresP.Add(dataline(1))
                        lPosicionesP.Add(dataline(2))
                        lTiemposP.Add(dataline(3))
                    End If
                End While
                R.Close()
            Catch ex As Exception

            End Try

            'Primero calculamos el máximo número de elementos posibles en crear
            Dim maxJE As Integer = 0 'Máximo elementos posibles para juegos
            Dim maxPR As Integer = 0 'Máximo elementos posibles para programas

            Try
                ' Games and programs take the same limit from MAX_REGIONS.
                maxJE = CType(goGRAFICO.MAX_REGIONS.Text, Integer)
                maxPR = CType(goGRAFICO.MAX_REGIONS.Text, Integer)
            Catch exm As Exception
                ' A limit that is not an integer becomes -1, which each mode below replaces with
                ' the full item count.
                maxJE = -1
                maxPR = -1 'Necesitamos todos los elementos para poder procesarlos.
            End Try


            If goGRAFICO.TIPOGRAFICO.SelectedIndex = 0 Then
                'Mostramos sólo los géneros con más juegos asociados.
                '··················································································
                '··················································································
                'Crear una lista que ordene los géneros por número de juegos asociados.
                '··················································································
                '··················································································
                Dim lGT As New ArrayList
                Dim lCT As New ArrayList
                Try
                    'Hacemos el conteo de asociaciones
                    For i As Integer = 0 To lNombres.Count - 1 'Repetimos con cada juego.
                        'Obtenemos sus generos
                        Dim dn As String = lTiempos(i).ToString
                        ' The field is split on commas and each part is counted separately. An
                        ' empty field counts once under an empty name, and a part repeated within
                        ' one item counts twice.
                        Dim gs As String() = dn.Split(",")

                        For Each g As String In gs
                            'Buscamos el género en la lista de géneros. 
                            Dim port As Integer = lGT.IndexOf(g)
                            If port = -1 Then
                                'Si no está hay que asociarlo a la lista de géneros:
                                lGT.Add(g)
                                lCT.Add(1) 'Asociaremos sólo el primer juego con ese género.
                            Else
                                'coincidencia
                                'ponemos un genero más a ese juego que ya estaba asociado.
                                Dim act As Integer = CType(lCT.Item(port).ToString, Integer) + 1 'Sumamos un género a los que ya tenía
                                ' Removing and inserting at the same index keeps lCT aligned with
                                ' lGT.
                                lCT.RemoveAt(port) 'Limpiamos el dato antiguo
                                lCT.Insert(port, act) 'Sustituimos por el dato nuevo (actualizado con +1)

                            End If
                        Next 'Aquí termina la inserción de géneros ...
                    Next

                    If maxJE = -1 Then maxJE = lGT.Count 'Si el número de elementos que debemos seleccionar es -1 es que ponemos todos!
                    '
                    'Ahora que ya tenemos a todos los géneros con el número de juegos asociados, debemos ordenarlos de mayor a menor:
                    '
                    If maxJE <> lGT.Count Then
                        Dim lOrder As New ListBox() 'La utilizaremos como base para ordenar los datos de mayor a menor.
                        'Copiamos los datos a la lista temporal
                        For x1 As Integer = 0 To lGT.Count - 1
                            ' ListBox sorting compares text, so each count is left-padded with
                            ' zeros to 12 characters to make text order match numeric order: 7
                            ' becomes "000000000007" and 42 becomes "000000000042", so 7 sorts
                            ' before 42. A value longer than 12 characters is cut to its first 12.
                            Dim tx As String = lCT(x1).ToString
                            If tx.Length = 1 Then
                                tx = "00000000000" & tx
                            ElseIf tx.Length = 2 Then
                                tx = "0000000000" & tx
                            ElseIf tx.Length = 3 Then
                                tx = "000000000" & tx
                            ElseIf tx.Length = 4 Then
                                tx = "00000000" & tx
                            ElseIf tx.Length = 5 Then
                                tx = "0000000" & tx
                            ElseIf tx.Length = 6 Then
                                tx = "000000" & tx
                            ElseIf tx.Length = 7 Then
                                tx = "00000" & tx
                            ElseIf tx.Length = 8 Then
                                tx = "0000" & tx
                            ElseIf tx.Length = 9 Then
                                tx = "000" & tx
                            ElseIf tx.Length = 10 Then
                                tx = "00" & tx
                            ElseIf tx.Length = 11 Then
                                tx = "0" & tx
                            Else
                                tx = tx.Substring(0, 12)
                            End If
                            lOrder.Items.Add(tx & "·" & lGT.Item(x1).ToString) 'Copiamos la línea con el género en su lugar correspondiente
                        Next

                        ' Sorted orders ascending by the whole line. Equal counts are then ordered
                        ' by the genre text that follows the separator.
                        lOrder.Sorted = True 'Se ordena de mayor a menor.

                        'Los copiamos a la lista actual.
                        Dim g As String
                        Dim q As Integer
                        ' Reading from the last index down to 0 turns the ascending order into
                        ' largest-first before the lists are rebuilt.
                        Dim x As Integer = lOrder.Items.Count - 1
                        lGT.Clear()
                        lCT.Clear()
                        While x >= 0
                            g = lOrder.Items.Item(x).ToString
                            Dim s As String() = g.Split("·")
                            q = CType(s(0), Integer)
                            lCT.Add(q)
                            lGT.Add(s(1))
                            x = x - 1
                        End While
                    End If

                    'Ahora que ya tenemos toda la información preparada, podemos empezar a asociarla al gráfico.
                    Dim v, f As Integer
                    Dim cadena As String
                    Dim quant As String
                    v = 0
                    f = 0
                    ' f counts only the regions actually added, so entries with a zero amount are
                    ' skipped without using up a slot of the limit.
                    While v < lGT.Count And f < maxJE 'Cargamos sólo los que necesitamos.

                        cadena = lGT.Item(v).ToString
                        quant = lCT.Item(v).ToString 'Solo nos intersa mientras el número de juegos sea superior a cero (si no hemos llegado a una fina ya)
                        If quant > 0 Then
                            goGRAFICO.addRegion(cadena, CType(quant, Long), quant, "", "", "", True) 'Lo agregamos al gráfico estadístico.
                            f = f + 1
                        Else
                            'Aquí hemos llegado a la fila donde sólo hay elementos con 0 asociaciones...
                        End If

                        ' Progress is reported at v = 0, 5, 10 and so on, rather than on every
                        ' entry.
                        If (v Mod 5 = 0) Then
                            goGRAFICO.cargando(v, lNombres.Count)
                        End If

                        v = v + 1
                    End While
                Catch ox As Exception

                End Try
                '
                'RECURSOS: Asociando juegos con el mismo genero
                '            
                '================================================================
                '================================================================
                '
            ElseIf (goGRAFICO.TIPOGRAFICO.SelectedIndex = 1) Then
                'Mostramos los estadisticos de TIEMPO DE JUEGO
                'Cargaremos los datos mostrando el juego con más tiempo de uso primero.
                '==========================================================================

                Try
                    If maxJE = -1 Then maxJE = lNombres.Count 'Si el número de elementos que debemos seleccionar es -1 es que ponemos todos!
                    '
                    'Ahora que ya tenemos a todos los géneros con el número de juegos asociados, debemos ordenarlos de mayor a menor:
                    '
                    If maxJE <> lNombres.Count Then
                        Dim lOrder As New ListBox() 'La utilizaremos como base para ordenar los datos de mayor a menor.
                        'Copiamos los datos a la lista temporal
                        For x1 As Integer = 0 To lNombres.Count - 1
                            ' The play-time amount is the sort key. Padding and truncation follow
                            ' the same 12-character rule as for genres.
                            Dim tx As String = Sistema.GET_TIEMPO_DE_JUEGO_NUM(lNombres(x1).ToString)
                            If tx.Length = 1 Then
                                tx = "00000000000" & tx
                            ElseIf tx.Length = 2 Then
                                tx = "0000000000" & tx
                            ElseIf tx.Length = 3 Then
                                tx = "000000000" & tx
                            ElseIf tx.Length = 4 Then
                                tx = "00000000" & tx
                            ElseIf tx.Length = 5 Then
                                tx = "0000000" & tx
                            ElseIf tx.Length = 6 Then
                                tx = "000000" & tx
                            ElseIf tx.Length = 7 Then
                                tx = "00000" & tx
                            ElseIf tx.Length = 8 Then
                                tx = "0000" & tx
                            ElseIf tx.Length = 9 Then
                                tx = "000" & tx
                            ElseIf tx.Length = 10 Then
                                tx = "00" & tx
                            ElseIf tx.Length = 11 Then
                                tx = "0" & tx
                            Else
                                tx = tx.Substring(0, 12)
                            End If
                            ' The whole record travels inside the sort line, so after sorting the
                            ' four lists can be rebuilt still aligned.
                            lOrder.Items.Add(tx & "·" & lNombres(x1).ToString & "·" & lGeneros.Item(x1).ToString & "·" & lPosiciones(x1).ToString & "·" & lTiempos(x1).ToString) 'Copiamos la línea con el género en su lugar correspondiente
                        Next

                        lOrder.Sorted = True 'Se ordena de mayor a menor.
                        'Los copiamos a la lista actual.
                        Dim g As String
                        Dim x As Integer = lOrder.Items.Count - 1
                        lNombres.Clear()
                        lGeneros.Clear()
                        lPosiciones.Clear()
                        lTiempos.Clear()
                        While x >= 0
                            g = lOrder.Items.Item(x).ToString
                            Dim s As String() = g.Split("·")
                            lNombres.Add(s(1))
                            lGeneros.Add(s(2))
                            lPosiciones.Add(s(3))
                            lTiempos.Add(s(4))
                            x = x - 1
                        End While
                    End If

                    'Ahora que ya tenemos toda la información preparada, podemos empezar a asociarla al gráfico.
                    Dim v, f As Integer
                    Dim cadena, cadena3, cadena4 As String
                    Dim quant As String
                    Dim cuant As Long
                    v = 0
                    f = 0
                    While v < lNombres.Count And f < maxJE 'Cargamos sólo los que necesitamos.

                        cadena = lNombres.Item(v).ToString
                        cadena3 = lPosiciones.Item(v).ToString
                        cadena4 = lTiempos.Item(v).ToString

                        cuant = GET_TIEMPO_DE_JUEGO_NUM(cadena)
                        quant = GET_TIEMPO_DE_JUEGO_STR(cadena) 'Solo nos intersa mientras el número de juegos sea superior a cero (si no hemos llegado a una fina ya)
                        ' Items with no recorded time are left off the chart.
                        If cuant > 0 Then
                            goGRAFICO.addRegion(lGeneros.Item(v).ToString, CType(cuant, Long), quant, cadena, cadena3, cadena4, True) 'Lo agregamos al gráfico estadístico.
                            f = f + 1
                        Else
                            'Aquí hemos llegado a la fila donde sólo hay elementos con 0 asociaciones...
                        End If
                        If (v Mod 5 = 0) Then
                            goGRAFICO.cargando(v, lNombres.Count)
                        End If
                        v = v + 1
                    End While

                Catch ox As Exception

                End Try
                '
                'RECURSOS: mostrando los que mayor tiempo de juego tienen
                '
            ElseIf goGRAFICO.TIPOGRAFICO.SelectedIndex = 2 Then
                'Mostramos los estadisticos de TIEMPO DE JUEGO PARA PROGRAMAS
                'Cargaremos los datos mostrando los programas con más tiempo de uso primero.
                '==========================================================================
                Try
                    If maxPR = -1 Then maxPR = lNombresP.Count 'Si el número de elementos que debemos seleccionar es -1 es que ponemos todos!
                    '
                    'Ahora que ya tenemos a todos los géneros con el número de juegos asociados, debemos ordenarlos de mayor a menor:
                    '
                    If maxPR <> lNombresP.Count Then
                        Dim lOrder As New ListBox() 'La utilizaremos como base para ordenar los datos de mayor a menor.
                        'Copiamos los datos a la lista temporal
                        For x1 As Integer = 0 To lNombresP.Count - 1
                            ' Same largest-first ordering as for games, applied to the program
                            ' lists.
                            Dim tx As String = Sistema.GET_TIEMPO_DE_JUEGO_NUM(lNombresP(x1).ToString)
                            If tx.Length = 1 Then
                                tx = "00000000000" & tx
                            ElseIf tx.Length = 2 Then
                                tx = "0000000000" & tx
                            ElseIf tx.Length = 3 Then
                                tx = "000000000" & tx
                            ElseIf tx.Length = 4 Then
                                tx = "00000000" & tx
                            ElseIf tx.Length = 5 Then
                                tx = "0000000" & tx
                            ElseIf tx.Length = 6 Then
                                tx = "000000" & tx
                            ElseIf tx.Length = 7 Then
                                tx = "00000" & tx
                            ElseIf tx.Length = 8 Then
                                tx = "0000" & tx
                            ElseIf tx.Length = 9 Then
                                tx = "000" & tx
                            ElseIf tx.Length = 10 Then
                                tx = "00" & tx
                            ElseIf tx.Length = 11 Then
                                tx = "0" & tx
                            Else
                                tx = tx.Substring(0, 12)
                            End If
                            lOrder.Items.Add(tx & "·" & lNombresP(x1).ToString & "·" & lGenerosP.Item(x1).ToString & "·" & lPosicionesP(x1).ToString & "·" & lTiemposP(x1).ToString) 'Copiamos la línea con el género en su lugar correspondiente
                        Next

                        lOrder.Sorted = True 'Se ordena de mayor a menor.
                        'Los copiamos a la lista actual.
                        Dim g As String
                        Dim x As Integer = lOrder.Items.Count - 1
                        lNombresP.Clear()
                        lGenerosP.Clear()
                        lPosicionesP.Clear()
                        lTiemposP.Clear()
                        While x >= 0
                            g = lOrder.Items.Item(x).ToString
                            Dim s As String() = g.Split("·")
                            lNombresP.Add(s(1))
                            lGenerosP.Add(s(2))
                            lPosicionesP.Add(s(3))
                            lTiemposP.Add(s(4))
                            x = x - 1
                        End While
                    End If

                    'Ahora que ya tenemos toda la información preparada, podemos empezar a asociarla al gráfico.
                    Dim v, f As Integer
                    Dim cadena, cadena3, cadena4 As String
                    Dim quant As String
                    Dim cuant As Long
                    v = 0
                    f = 0
                    While v < lNombresP.Count And f < maxPR 'Cargamos sólo los que necesitamos.

                        cadena = lNombresP.Item(v).ToString
                        cadena3 = lPosicionesP.Item(v).ToString
                        cadena4 = lTiemposP.Item(v).ToString

                        cuant = GET_TIEMPO_DE_JUEGO_NUM(cadena)
                        quant = GET_TIEMPO_DE_JUEGO_STR(cadena) 'Solo nos intersa mientras el número de juegos sea superior a cero (si no hemos llegado a una fina ya)
                        If cuant > 0 Then
                            goGRAFICO.addRegion(lGenerosP.Item(v).ToString, CType(cuant, Long), quant, cadena, cadena3, cadena4, True) 'Lo agregamos al gráfico estadístico.
                            f = f + 1
                        Else
                            'Aquí hemos llegado a la fila donde sólo hay elementos con 0 asociaciones...
                        End If
                        If (v Mod 5 = 0) Then
                            goGRAFICO.cargando(v, lNombresP.Count)
                        End If
                        v = v + 1
                    End While

                Catch ox As Exception

                End Try
                '
                'RECURSOS: mostrando los que mayor tiempo de juego tienen DE LOS PROGRAMAS 
                '

            ElseIf goGRAFICO.TIPOGRAFICO.SelectedIndex = 3 Then
                'Mostramos el número de juegos y programas existentes.
                goGRAFICO.addRegion(idioma.traducir("Juegos", False), CType(lNombres.Count, Long), CStr(lNombres.Count), "", "", "", True)
                goGRAFICO.addRegion(idioma.traducir("Programas", False), CType(lNombresP.Count, Long), CStr(lNombresP.Count), "", "", "", True)
            Else

            End If

        Catch EX As Exception

        End Try

        ' The side panel is shown only when it holds at least one control.
        If goGRAFICO.plateral.Controls.Count > 0 Then
            goGRAFICO.plateral.Visible = True
        Else
            goGRAFICO.plateral.Visible = False
        End If
        ' Only in genre mode is the side-panel request set to all genres, and this is done before
        ' mostrarPanelLateral reads it.
        If goGRAFICO.TIPOGRAFICO.SelectedIndex = 0 Then Sistema.SOLICITUD_ELEMS_X_GENERO = "##ALL_GENRES##"
        goGRAFICO.mostrarPanelLateral()

        'MOSTRAR EL PAÑEL CORRESPONDIENTE AL ELEMENTO SELECCIONADO: 

        goGRAFICO.NO_UPDATE = True
        goGRAFICO.OFFSET.SelectedIndex = 0
        goGRAFICO.NO_UPDATE = False

        goGRAFICO.hideAvisoCarga()
        goGRAFICO.Enabled = True

    End Sub


    Public Sub ocultarGlobales()
        ' If ocultarStats throws, the configuration and pop-up panels stay as they were.
        Try
            ocultarStats()
            goCFG.Visible = False
            goPopUp.Visible = False
        Catch ee As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The timer polls request flags raised by the panels. Each flag is cleared before it is acted
    ''' on, so a request is handled once.
    ''' </summary>
    Private Sub tPanelesExternos_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tPanelesExternos.Tick


        If goGRAFICO.SOLICITUD_CIERRE = True Then
            goGRAFICO.SOLICITUD_CIERRE = False
            ocultarStats()

        End If

        ' A refresh request is acted on only while the chart is visible. Otherwise it stays
        ' pending until a tick sees the chart shown.
        If goGRAFICO.Visible = True And goGRAFICO.SOLICITUD_ACTUALIZAR = True Then
            goGRAFICO.SOLICITUD_ACTUALIZAR = False
            cargarGraficoEstadistico()

        End If

        If goCFG.SOLICITUD_CIERRE = True Then
            goCFG.SOLICITUD_CIERRE = False
            goCFG.Visible = False

        End If

        ' A mode change also closes the configuration panel before cambiarModoExec runs.
        If goCFG.SOLICITUD_CAMBIO_MODO = True Then
            goCFG.SOLICITUD_CAMBIO_MODO = False
            goCFG.Visible = False
            cambiarModoExec()
        End If

        If goPopUp.SOLICITUD_CIERRE = True Then
            goPopUp.SOLICITUD_CIERRE = False
            goPopUp.Visible = False
            ' When OCULTO is set, closing the pop-up also stops tcontrol.
            If OCULTO = True Then tcontrol.Enabled = False
        End If


    End Sub

 
    Private Sub OpcionesAvanzadasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpcionesAvanzadasToolStripMenuItem.Click

        ' The menu item toggles the advanced settings panel. The panel is centred only when it
        ' opens.
        If goCFG.Visible Then
            goCFG.Visible = False
            Return
        Else
            goCFG.Visible = True
            goCFG.centrar()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Names are matched case-insensitively against the first field, and the first match wins. Its
    ''' second field becomes SOLICITUD_FICHA.
    ''' </summary>
    Sub seleccionarFichaPorNombre(ByVal nom As String)
        nom = nom.ToLower
        ' The file searched follows the current mode: the games file when modoJuegos is checked,
        ' otherwise the programs file.
        If modoJuegos.Checked = True Then fileDATOS = f_juegos Else fileDATOS = f_programas
        Try
            Dim R As New StreamReader(Sistema.fileDATOS, System.Text.Encoding.Default, True)
            Dim cfg As String()
            Dim ficha, genero, posicion, nombre As String
            Dim encontrado As Boolean = False

            While R.EndOfStream = False
                cfg = R.ReadLine.Split("·")
                If cfg.Length >= 4 Then
                    nombre = cfg(0).ToLower
                    ficha = cfg(1)
                    genero = cfg(2)
                    posicion = cfg(3)
                    If nombre = nom Then
                        Sistema.SOLICITUD_FICHA = ficha : encontrado = True : Exit While
                    End If
                End If
            End While
            ' The not-found notice appears only after the whole file has been read without a
            ' match.
            If encontrado = False Then
                Sistema.mybox(3, idioma.traducir("AVISO", False), idioma.traducir("No se ha encontrado ningún elemento que coincida con tu búsqueda.", False))

            End If
            R.Close()
        Catch ee As Exception

        End Try
       
    End Sub

    ''' <summary>
    ''' Setting Sorted means items added to busqueda later are kept in alphabetical order.
    ''' </summary>
    Sub cargarDatosBuscador()
        pbuscador.Visible = False
        pbordetop.Height = 10
        busqueda.Items.Clear()
        busqueda.Sorted = True
    End Sub

    ''' <summary>
    ''' The filter bar height is 45 when shown and 10 when hidden. cargarDatosBuscador uses the same
    ''' hidden height.
    ''' </summary>
    Sub mostrarBuscador()
        If btnVerFiltro.Checked Then
            pbuscador.Visible = True
            pbordetop.Height = 45
        Else
            pbuscador.Visible = False
            pbordetop.Height = 10
        End If
    End Sub
    Private Sub btnVerFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerFiltro.Click
        ' The checked state is flipped here by hand, and then the filter bar layout is made to
        ' match it.
        If btnVerFiltro.Checked = False Then
            btnVerFiltro.Checked = True
        Else
            btnVerFiltro.Checked = False
        End If
        mostrarBuscador()
    End Sub

    Private Sub lista_generos_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lista_generos1.MouseEnter
        focoListaOff = True
    End Sub

    Private Sub lista_generos_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lista_generos1.MouseLeave
        focoListaOff = False
    End Sub

    Friend WithEvents pbordetop As System.Windows.Forms.Panel
    Friend WithEvents verStats As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Reloading happens only while filtroActivado is set, so the selection can be changed in code
    ''' without reloading.
    ''' </summary>
    Private Sub lista_generos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lista_generos1.SelectedIndexChanged
        If filtroActivado = True Then
            cargarJuegosProgramas()
        End If

    End Sub

    Private Sub MostrarTodosLosElementosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MostrarTodo.Click
        Try
            ' The filter is switched off while the selection is cleared so that step doesn't
            ' reload. Selecting index 0 with the filter on then causes exactly one reload.
            filtroActivado = False
            lista_generos1.SelectedIndex = -1
            filtroActivado = True
            lista_generos1.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub


End Class
