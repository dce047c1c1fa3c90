' Implements the statistics window, which plots usage data as a 3D pie chart and keeps an optional
' side panel of entries. Callers clear the chart with delRegions or inicializar_piechart and then
' call addRegion once per slice. Each addRegion call appends to the chart, to four parallel lists
' and to the offset combo in the same order, so a slice's index maps back to its file, image and
' genre. Sliders, checkboxes and preset buttons write straight into the chart's style through
' rotar, inclinar, engordar and cambiarConfigPieChart. The form never rebuilds its data itself:
' option changes, the close button and slice clicks only raise public request flags or set shared
' values. NO_UPDATE suppresses those requests while the code changes selections itself.
Imports PhoenixGraphics.Windows.Forms 'Controles gráficos
Imports System.Drawing.Drawing2D
Imports System.Threading 'para delays
Imports System.Drawing.Imaging
Public Class estadisticas
#Region "CONTROL [MOVER] - [MAX/MIN] EL FORMULARIO"
    ''' <summary>
    ''' Pressing on the title bar panel or the title only arms dragging; MoveForm captures the grab
    ''' offset on the first move.
    ''' </summary>
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown 'Evento para poder mover la ventana
        Moviendose = True
    End Sub
    ''' <summary>
    ''' Clearing PrimerMov makes the next drag record a fresh grab point instead of reusing the old
    ''' one.
    ''' </summary>
    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp 'Evento para poder mover la ventana
        Moviendose = False
        PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove 'Evento para poder mover la ventana
        MoveForm(e)
    End Sub
    Private Moviendose As Boolean = False
    Private PrimerMov As Boolean = False
    ''' <summary>
    ''' Offset of the cursor inside the grabbed control when the drag started; it stays fixed so the
    ''' form moves by however far the cursor drifts from it.
    ''' </summary>
    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0
    ''' <summary>
    ''' e.X and e.Y are relative to the control, which moves with the form. Adding their drift from
    ''' the grab point to the current location therefore keeps the cursor on the same spot. Example:
    ''' grabbed at X=50, the next move reports X=60, so the form shifts 10 pixels right and the
    ''' following event reports about 50 again.
    ''' </summary>
    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs) 'Codigo para el movimiento del formulario (ventana)
        Try
            If Moviendose = True Then 'Moviendose
                If PrimerMov = False Then 'Primer click en el control, obtenemos la posicion inicial
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                Me.Location = New Point((e.X + Me.Location.X) - posicionInicialCursorX, (e.Y + Me.Location.Y) - posicionInicialCursorY) 'Movemos el formulario
            End If
        Catch ex As Exception : End Try
    End Sub
    '***TECLAS******************************
    Dim MAXIMIZADO As Boolean = False
    ''' <summary>
    ''' Request flags: this class only raises them, and nothing in it closes the form or rebuilds
    ''' the chart in response.
    ''' </summary>
    Public SOLICITUD_CIERRE As Boolean = False
    Public SOLICITUD_ACTUALIZAR As Boolean = False
    ''' <summary>
    ''' When True, addRegion picks slice colours at random from AllColors; when False it walks the
    ''' palette by slice count.
    ''' </summary>
    Public USAR_COLORES_ALEATORIOS As Boolean = False

    Public Sub cerrar()
        SOLICITUD_CIERRE = True
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMax.MouseClick
        MaximizarNormalizar()
    End Sub
    Private Sub pmenu1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDoubleClick
        MaximizarNormalizar()
    End Sub
    Public Function getMaximizado() As Boolean
        Return MAXIMIZADO
    End Function
    ''' <summary>
    ''' Only stores the state and does not resize the window, so it must stay in step with maximizar
    ''' and normalizar.
    ''' </summary>
    Public Function setMaximizado(ByVal estado As Boolean) As Boolean
        MAXIMIZADO = estado
    End Function
    ''' <summary>
    ''' Toggles on the stored flag rather than the real window size, so a manual resize does not
    ''' change which branch runs.
    ''' </summary>
    Public Sub MaximizarNormalizar() 'El estado actual de la ventana (Maximizada (true) o minimizada (false))
        If getMaximizado() Then
            normalizar()
        Else
            maximizar()
        End If
    End Sub
    ''' <summary>
    ''' Shrinks to the form's minimum size, which is the only non-maximised size this form returns
    ''' to.
    ''' </summary>
    Public Sub normalizar()
        Me.Width = Me.MinimumSize.Width
        Me.Height = Me.MinimumSize.Height
        Me.CenterToScreen() 'Centramos la pantalla
        setMaximizado(False)
    End Sub
    ''' <summary>
    ''' Fills the primary screen's working area, which excludes the taskbar, and pins the form to
    ''' its top-left corner.
    ''' </summary>
    Public Sub maximizar()
        Me.CenterToScreen() 'Centramos la pantalla
        Me.Width = My.Computer.Screen.WorkingArea.Width 'Ajustamos al tamaño de la pantalla
        Me.Height = My.Computer.Screen.WorkingArea.Height 'Ajustamos al tamaño de la pantalla
        Me.Location = New Point(0, 0)
        setMaximizado(True)
    End Sub
    '*******BOTONES************************
    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    '*******BOTONES************************
    Private Sub btnMax_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMax.MouseEnter
        ' Hover shows the image stored on imax1; the MouseLeave handler below restores the one on
        ' imax0.
        Me.btnMax.BackgroundImage = Me.imax1.BackgroundImage
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        Me.btnClose.BackgroundImage = Me.icls1.BackgroundImage
    End Sub

    Private Sub btnMax_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMax.MouseLeave
        Me.btnMax.BackgroundImage = Me.imax0.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        Me.btnClose.BackgroundImage = Me.icls0.BackgroundImage
    End Sub
#End Region
#Region "Control de pieChart"
    ''' <summary>
    ''' The slider holds degrees and the chart expects radians, so 90 becomes 90·π/180 ≈ 1.5708. Any
    ''' exception while setting the chart is swallowed, but the label is still updated with the
    ''' slider value.
    ''' </summary>
    Public Sub rotar()
        Try : Me.PIECHART.Rotation = CSng(CDec(opcROT.Value * Math.PI / 180)) : Catch ex As Exception : End Try
        Me.Label6.Text = "Rotación (" & Me.opcROT.Value & ")"
    End Sub
    ''' <summary>
    ''' Uses the same degree-to-radian conversion as rotar, applied to the tilt.
    ''' </summary>
    Public Sub inclinar()
        Try : Me.PIECHART.Inclination = CSng(CDec(opcINC.Value * Math.PI / 180)) : Catch ex As Exception : End Try
        Me.Label4.Text = "Inclinación (" & Me.opcINC.Value & ")"
    End Sub
    ''' <summary>
    ''' Thickness is passed through unscaled, only converted to Single.
    ''' </summary>
    Public Sub engordar()
        Try : Me.PIECHART.Thickness = CSng(Me.opcGRO.Value) : Catch ex As Exception : End Try
        Me.label3.Text = "Grosor (" & Me.opcGRO.Value & ")"
    End Sub
    Private Sub trkRotation_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcROT.Scroll
        rotar()
    End Sub
    Private Sub trkIncline_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcINC.Scroll
        inclinar()
    End Sub
    Private Sub trkThickness_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcGRO.Scroll
        engordar()
    End Sub
    ''' <summary>
    ''' The radius slider is ignored while automatic sizing is on; cambiarConfigPieChart also
    ''' disables the slider in that case.
    ''' </summary>
    Private Sub trkRadius_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcRAD.Scroll
        If (opcRADIOAUTO.Checked = False) Then
            Me.PIECHART.Radius = Me.opcRAD.Value
        End If
    End Sub
    ''' <summary>
    ''' Reapplies every style slider and checkbox to the chart in one go, so each handler below can
    ''' call it no matter which control changed. Slider values are percentages divided by 100: a
    ''' transparency of 75 gives 0.75, and an edge brightness of -30 gives -0.3.
    ''' </summary>
    Public Sub cambiarConfigPieChart()
        Me.PIECHART.ItemStyle.SurfaceAlphaTransparency = CSng(CDec(Me.opcTRANS.Value / 100))
        Me.PIECHART.FocusedItemStyle.SurfaceAlphaTransparency = CSng(CDec(Me.opcTRANSfoc.Value / 100))
        Me.PIECHART.ItemStyle.EdgeBrightnessFactor = CSng(CDec(Me.opcBORDES.Value / 100))
        Me.PIECHART.FocusedItemStyle.EdgeBrightnessFactor = CSng(CDec(Me.opcBORDESfoc.Value / 100))
        Me.PIECHART.ItemStyle.SurfaceBrightnessFactor = CSng(CDec(Me.opcSUPERFICIE.Value / 100))
        Me.PIECHART.FocusedItemStyle.SurfaceBrightnessFactor = CSng(CDec(Me.opcSUPERFICIEfoc.Value / 100))
        ' Combo indexes 0, 1 and 2 map to Always, FitOnly and Never; any other index leaves the
        ' current text mode unchanged.
        Select Case opcTEXTO.SelectedIndex
            Case 0 : PIECHART.TextDisplayMode = PieChart.TextDisplayTypes.Always : Case 1 : PIECHART.TextDisplayMode = PieChart.TextDisplayTypes.FitOnly : Case 2 : PIECHART.TextDisplayMode = PieChart.TextDisplayTypes.Never
        End Select
        PIECHART.ShowEdges = Me.opcSHOWBORDERS.Checked
        PIECHART.ShowToolTips = Me.opcSHOWTOOLSTIPS.Checked
        PIECHART.AutoSizePie = Me.opcRADIOAUTO.Checked
        ' Keeps the radius slider usable only while the chart is not sizing itself.
        If (Me.opcRADIOAUTO.Checked = True) Then Me.opcRAD.Enabled = False Else Me.opcRAD.Enabled = True
    End Sub
    Private Sub trkSurfaceTransparency_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcTRANS.Scroll
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub trkFocusedSurfaceTransparency_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcTRANSfoc.Scroll
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub trkEdgeBrightness_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcBORDES.Scroll
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub trkFocusedEdgeBrightness_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcBORDESfoc.Scroll
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub trkSurfaceBrightness_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcSUPERFICIE.Scroll
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub trkFocusedSurfaceBrightness_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcSUPERFICIEfoc.Scroll
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub cmbTextMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcTEXTO.SelectedIndexChanged
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub chkShowEdges_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcSHOWBORDERS.CheckedChanged
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub chkAutoSizeRadius_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcRADIOAUTO.CheckedChanged
        Me.cambiarConfigPieChart()
    End Sub
    Private Sub chkShowToolTips_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcSHOWTOOLSTIPS.CheckedChanged
        Me.cambiarConfigPieChart()
    End Sub
    '-----------------
    'Reseteamos lAS configuraciones de la grafica, lo dejamos todo por defecto.
    Public Sub inicializar_piechart()
        ' Clears every slice and list first, then reloads the palette so addRegion has colours to
        ' index.
        delRegions() 'Borramos todos los rangos anteriores
        Me.cargarArrayColores() 'Cargamos los diferentes colores predeterminados
        Me.opcTEXTO.SelectedIndex = 0 'Modo texto: Siempre muestra texto

        ' Chart defaults are written first and then read back into the sliders, so the sliders
        ' start out matching the chart.
        Me.PIECHART.ItemStyle.SurfaceAlphaTransparency = 0.75 'Estilo de color por defecto
        Me.PIECHART.FocusedItemStyle.SurfaceAlphaTransparency = 0.75
        Me.PIECHART.FocusedItemStyle.SurfaceBrightnessFactor = 0.3
        Me.opcTEXTO.SelectedIndex = 0

        ' Converts radians back to degrees for the sliders. Setting a TrackBar Value outside its
        ' Minimum–Maximum range raises an exception, and this method does not catch it.
        Me.opcROT.Value = PIECHART.Rotation * 180 / Math.PI 'Posicion (rotación)- euler
        Me.opcINC.Value = PIECHART.Inclination * 180 / Math.PI 'Posicion (inclinación) - euler 
        Me.opcGRO.Value = PIECHART.Thickness 'Grosor
        Me.opcRAD.Value = PIECHART.Radius 'Radio (tamaño)

        Me.opcBORDES.Value = PIECHART.ItemStyle.EdgeBrightnessFactor * 100 'Bordes (Brillo)
        Me.opcBORDESfoc.Value = PIECHART.FocusedItemStyle.EdgeBrightnessFactor * 100
        Me.opcSUPERFICIE.Value = PIECHART.ItemStyle.SurfaceBrightnessFactor * 100 'Superficie (Brillo)
        Me.opcSUPERFICIEfoc.Value = PIECHART.FocusedItemStyle.SurfaceBrightnessFactor * 100
        Me.opcTRANS.Value = PIECHART.ItemStyle.SurfaceAlphaTransparency * 100 'Transparencia
        Me.opcTRANSfoc.Value = PIECHART.FocusedItemStyle.SurfaceAlphaTransparency * 100

        ' Setting the checkboxes below raises their CheckedChanged events, which run
        ' cambiarConfigPieChart with the slider values just filled in.
        Me.PIECHART.AutoSizePie = True
        Me.PIECHART.ShowEdges = True
        Me.PIECHART.ShowToolTips = False
        Me.opcRADIOAUTO.Checked = PIECHART.AutoSizePie
        Me.opcSHOWBORDERS.Checked = PIECHART.ShowEdges
        Me.opcSHOWTOOLSTIPS.Checked = PIECHART.ShowToolTips
        Me.opcTEXTO.SelectedItem = PIECHART.TextDisplayMode 'Modo de texto en la grafica

        ' The presets run last and override most of the sliders read above; rotation and radius
        ' keep the values read from the chart.
        pieChartConfig(1)
        visor(1)
    End Sub
#Region "ROTACION"
    Public Sub addRegion(ByVal nombre As String, ByVal tiempoNum As Long, ByVal tiempoStr As String, ByVal FILE_ASO As String, ByVal IMAGEN As String, ByVal GENERO As String, ByVal AMPLIADO As Boolean)
        ' The loop makes a single pass unless the chosen colour is already taken, in which case
        ' Continue Do retries with a new index. An exception is swallowed and also ends the loop
        ' through Exit Do.
        Do
            Try
                ' Stored before the empty-name check, so it changes even when no slice is added.
                ESTADO_AMPLIADO = AMPLIADO
                ' A new generator, seeded from the current millisecond, is created on every pass.
                Dim r As New Random(Now.Millisecond)
                Dim indice As Integer = 0
                Dim str As String = ""
                If (nombre = "") Then Exit Sub
                ' Slice text has the form "name (time)"; PIECHART_ItemClicked and calcularOffSet
                ' depend on this exact format.
                str = nombre & " (" & tiempoStr & ")"

                ' AllColors has 71 slots but only 0–69 are filled. Length - 1 is 70, so both
                ' Next(0, 70) and Mod 70 yield 0–69. Example: with 72 slices already in the chart,
                ' incremental mode picks 72 Mod 70 = 2.
                If USAR_COLORES_ALEATORIOS = True Then
                    indice = r.Next(0, AllColors.Length - 1)
                Else
                    'Coolores incrementales
                    indice = PIECHART.Items.Count Mod (AllColors.Length - 1)
                End If
                ' COLORES_USADOS works as a set of taken palette indexes. When an index repeats
                ' and all 70 are taken, the set is emptied and the retry succeeds; in incremental
                ' mode the 71st slice gets index 0 this way. If the set is not full, a repeat
                ' simply retries.
                If Me.COLORES_USADOS.Items.Contains(indice) = False Then
                    Me.COLORES_USADOS.Items.Add(indice)
                Else
                    If COLORES_USADOS.Items.Count >= AllColors.Length - 1 Then Me.COLORES_USADOS.Items.Clear()
                    Continue Do
                End If

                'Segun este marcada la opción se incrementarán en un numero de 4 cifras el valor (sin alterar el dato original), 
                Dim colorElem As Color = AllColors(indice)
                Dim INCREMENTO_VALOR As Integer = 0
                ' With the option on, 1000 per decimal digit of the time is added to the drawn
                ' value only. Example: 3600 has 4 digits, so the slice is sized by 7600 while its
                ' text still shows tiempoStr, and 0 becomes 1000. Adding these amounts narrows the
                ' ratio between small and large slices.
                If (Me.opcINCREMENTO.Checked = True) Then INCREMENTO_VALOR = 1000 * tiempoNum.ToString.Length Else INCREMENTO_VALOR = 0
                Dim v As Double = tiempoNum + INCREMENTO_VALOR
                PIECHART.Items.Add(New PieChartItem(v, colorElem, str, str, 0))
                ' The four DATOS lists are appended together, so one index points at the same
                ' slice in each of them; PIECHART_ItemClicked relies on this alignment.
                DATOS_NOMBRES.Add(str) 'Array para almacenar el nombre de los elems. (para luego poder hacer cx con la ficha)
                DATOS_FILES.Add(FILE_ASO)
                DATOS_IMAGENES.Add(IMAGEN)
                DATOS_GENEROS.Add(GENERO)

                ' agregarCtrl adds nothing when the image file is missing, so the side panel can
                ' hold fewer entries than the chart has slices.
                agregarCtrl(nombre, FILE_ASO, IMAGEN, GENERO, AMPLIADO) 'Agregamos controles al panel lateral
                OFFSET.Sorted = False 'Al establecer que el comboBox no esté ordenado (iterrum) obligamos a me actualice y me lo ordeno yo..
                Me.OFFSET.Items.Add(str) 'Mostramos el nuevo dato que hemos metido en la grafica en el cmb de offset
            Catch ex As Exception : End Try
            Exit Do
        Loop
    End Sub
    ''' <summary>
    ''' Resets the chart and everything kept in step with it: the used colours, the four parallel
    ''' lists, the side panel and the offset combo. The combo always keeps its "no offset" entry at
    ''' index 0.
    ''' </summary>
    Public Sub delRegions() 'Borramos todas las regiones de datos.
        With Me
            .COLORES_USADOS.Items.Clear()
            .PIECHART.Items.Clear()
            .OFFSET.Items.Clear()
            .OFFSET.Items.Add(idioma.traducir("No mostrar desplazamiento", False))
            ' Selecting index 0 raises SelectedIndexChanged, which calls calcularOffSet unless
            ' NO_UPDATE is set; with no slices that method returns at once.
            .OFFSET.SelectedIndex = 0
            .DATOS_NOMBRES.Clear()
            .DATOS_FILES.Clear()
            .DATOS_IMAGENES.Clear()
            .DATOS_GENEROS.Clear()
            borrarPanelLateral()
        End With
        
    End Sub
#End Region

    Private DATOS_NOMBRES As New ArrayList 'Array para guardar los nombres (para que coincida con los ficheros FILE)
    Private DATOS_FILES As New ArrayList 'Array de datos de los ficheros (para acceder directamente)
    Private DATOS_IMAGENES As New ArrayList 'Ruta de la imagen del elemento (juego/programa)
    Private DATOS_GENEROS As New ArrayList 'Generos
    ''' <summary>
    ''' A ListBox used only as a list of taken palette indexes; this class never adds it to the
    ''' form.
    ''' </summary>
    Private COLORES_USADOS As New ListBox
    ''' <summary>
    ''' Bound 70 gives 71 slots (0–70); cargarArrayColores fills 0–69, and addRegion never picks
    ''' index 70.
    ''' </summary>
    Private AllColors(70) As Color
    Private ESTADO_AMPLIADO As Boolean = False
    ''' <summary>
    ''' Must run before any addRegion call, because unfilled slots hold Color.Empty.
    ''' </summary>
    Private Sub cargarArrayColores()
        'W3 Colors
        AllColors(0) = Color.FromArgb(255, 75, 112, 220)
        AllColors(1) = Color.FromArgb(255, 250, 165, 18) ' orange
        AllColors(2) = Color.FromArgb(255, 247, 247, 18) ' yellow
        AllColors(3) = Color.FromArgb(255, 247, 238, 232) ' white
        AllColors(4) = Color.FromArgb(255, 232, 228, 171) ' wheat
        AllColors(5) = Color.FromArgb(255, 110, 202, 171) ' sea green
        AllColors(6) = Color.FromArgb(255, 197, 37, 137) ' purple
        AllColors(7) = Color.Crimson
        AllColors(8) = Color.Gold
        AllColors(9) = Color.DarkBlue
        AllColors(10) = Color.DarkMagenta
        AllColors(11) = Color.DarkSalmon
        AllColors(12) = Color.DarkSlateBlue
        AllColors(13) = Color.WhiteSmoke
        AllColors(14) = Color.DimGray
        AllColors(15) = Color.Firebrick
        AllColors(16) = Color.Honeydew
        AllColors(17) = Color.Maroon
        AllColors(18) = Color.Azure
        AllColors(19) = Color.Aqua
        AllColors(20) = Color.Purple
        AllColors(21) = Color.Lavender
        AllColors(22) = Color.Cyan
        AllColors(23) = Color.LimeGreen
        AllColors(24) = Color.Beige
        AllColors(25) = Color.MediumAquamarine
        AllColors(26) = Color.MediumBlue
        AllColors(27) = Color.MediumPurple
        AllColors(28) = Color.MediumSlateBlue
        AllColors(29) = Color.MediumTurquoise
        AllColors(30) = Color.MediumVioletRed
        AllColors(31) = Color.MidnightBlue
        AllColors(32) = Color.MistyRose
        AllColors(33) = Color.Moccasin
        AllColors(34) = Color.Navy
        AllColors(35) = Color.Green
        AllColors(36) = Color.OliveDrab
        AllColors(37) = Color.Orange
        AllColors(38) = Color.OrangeRed
        AllColors(39) = Color.Orchid
        AllColors(40) = Color.PaleGoldenrod
        AllColors(41) = Color.PaleGoldenrod
        AllColors(42) = Color.PaleTurquoise
        AllColors(43) = Color.PaleVioletRed
        AllColors(44) = Color.PeachPuff
        AllColors(45) = Color.Peru
        AllColors(46) = Color.Plum
        AllColors(47) = Color.PowderBlue
        AllColors(48) = Color.Brown
        AllColors(49) = Color.Red
        AllColors(50) = Color.RosyBrown
        AllColors(51) = Color.RoyalBlue
        AllColors(52) = Color.SaddleBrown
        AllColors(53) = Color.Salmon
        AllColors(54) = Color.SandyBrown
        AllColors(55) = Color.SeaShell
        AllColors(56) = Color.Sienna
        AllColors(57) = Color.SkyBlue
        AllColors(58) = Color.Snow
        AllColors(59) = Color.SpringGreen
        AllColors(60) = Color.SteelBlue
        AllColors(61) = Color.Tan
        AllColors(62) = Color.Teal
        AllColors(63) = Color.Thistle
        AllColors(64) = Color.Tomato
        AllColors(65) = Color.Violet
        AllColors(66) = Color.Wheat
        AllColors(67) = Color.Blue
        AllColors(68) = Color.Yellow
        AllColors(69) = Color.YellowGreen

    End Sub
#End Region
#Region "VISOR"
    ''' <summary>
    ''' Viewing presets: buttons 3–8 pass 1–6 to visor, and 6 falls through to its Case Else.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Visor(1) ' 1
    End Sub
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Visor(2)
    End Sub
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Visor(3)
    End Sub
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        Visor(4)
    End Sub
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Visor(5)
    End Sub
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Visor(6)
    End Sub
#End Region
#Region "Configuraciones pregrabadas"
    ''' <summary>
    ''' Sets the six style sliders to a preset; any id outside 1–5 (Button1 passes 6) uses Case
    ''' Else. Setting Value in code does not raise TrackBar.Scroll, so the explicit calls at the end
    ''' are what update the chart.
    ''' </summary>
    Public Sub pieChartConfig(ByVal id As Integer)
        Select Case id
            Case 1
                opcTRANS.Value = 90
                opcTRANSfoc.Value = 75
                ' Setting a Value below a slider's Minimum throws, so these brightness sliders
                ' must accept values down to -100.
                opcBORDES.Value = -30
                opcBORDESfoc.Value = -30
                opcSUPERFICIE.Value = 0
                opcSUPERFICIEfoc.Value = 30
            Case 2
                opcTRANS.Value = 100
                opcTRANSfoc.Value = 0
                opcBORDES.Value = -5
                opcBORDESfoc.Value = -100
                opcSUPERFICIE.Value = -1
                opcSUPERFICIEfoc.Value = 100
            Case 3
                opcTRANS.Value = 100
                opcTRANSfoc.Value = 100
                opcBORDES.Value = -1
                opcBORDESfoc.Value = 1
                opcSUPERFICIE.Value = -1
                opcSUPERFICIEfoc.Value = 30
            Case 4
                opcTRANS.Value = 100
                opcTRANSfoc.Value = 100
                opcBORDES.Value = -100
                opcBORDESfoc.Value = -100
                opcSUPERFICIE.Value = -1
                opcSUPERFICIEfoc.Value = 100
            Case 5
                opcTRANS.Value = 100
                opcTRANSfoc.Value = 100
                opcBORDES.Value = -100
                opcBORDESfoc.Value = -100
                opcSUPERFICIE.Value = 100
                opcSUPERFICIEfoc.Value = -1
            Case Else
                opcTRANS.Value = 0
                opcTRANSfoc.Value = 100
                opcBORDES.Value = -100
                opcBORDESfoc.Value = -100
                opcSUPERFICIE.Value = 0
                opcSUPERFICIEfoc.Value = 30
        End Select
        ' Rotation, tilt and thickness are also reapplied, so the chart matches every slider and
        ' not only the six just changed.
        rotar()
        inclinar()
        engordar()
        Me.cambiarConfigPieChart()
    End Sub

    ''' <summary>
    ''' Sets tilt and thickness for a view preset; Case Else tilts to the slider's maximum and sets
    ''' thickness to 0. Like pieChartConfig, it pushes the values through the apply methods, because
    ''' setting Value raises no Scroll event.
    ''' </summary>
    Public Sub visor(ByVal id As Integer)
        Select Case id
            Case 1
                opcINC.Value = 30
                opcGRO.Value = 100
            Case 2
                opcINC.Value = 30
                opcGRO.Value = 20
            Case 3
                opcINC.Value = 15
                opcGRO.Value = 150
            Case 4
                opcINC.Value = 70
                opcGRO.Value = 150
            Case 5
                opcINC.Value = 50
                opcGRO.Value = 50
            Case Else
                opcINC.Value = opcINC.Maximum
                opcGRO.Value = 0
        End Select
        rotar()
        inclinar()
        engordar()
    End Sub
#End Region
    Public Sub verOpciones()
        ' Shows the options panel exactly while the checkbox is ticked.
        popciones2.Visible = OPC_showOpcs.Checked
    End Sub
    Private Sub OPC_showOpcs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPC_showOpcs.CheckedChanged
        verOpciones()
    End Sub
    ''' <summary>
    ''' Every close attempt that reaches this handler is cancelled, and only the close request flag
    ''' is raised, so the form stays open.
    ''' </summary>
    Private Sub moduloGrafico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = True
        SOLICITUD_CIERRE = True
    End Sub
#Region "Carga"
    ''' <summary>
    ''' The type combo is filled before NO_UPDATE wraps the initial selections. Setting those
    ''' selections therefore raises no refresh request and no offset recalculation, and the presets
    ''' are applied afterwards.
    ''' </summary>
    Private Sub moduloGrafico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        colocarVentana()
        cargarTiposDeGrafico()
        NO_UPDATE = True
        ' With NO_UPDATE set, these selections raise no SOLICITUD_ACTUALIZAR and skip
        ' calcularOffSet.
        Me.MAX_REGIONS.SelectedIndex = 0
        Me.TIPOGRAFICO.SelectedIndex = 0
        Me.OFFSET.SelectedIndex = 0
        NO_UPDATE = False
        verOpciones()
        pieChartConfig(1)
        visor(1)
        Me.TopMost = False
    End Sub
    ''' <summary>
    ''' Centres and then maximises the form; any failure is ignored so loading can continue.
    ''' </summary>
    Public Sub colocarVentana()
        Try
            Me.CenterToScreen() 'Centramos la pantalla
            Me.maximizar()
        Catch ex As Exception : End Try
    End Sub
#End Region
    ''' <summary>
    ''' Style presets: these buttons pass ids 1–6 to pieChartConfig, and 6 falls through to its Case
    ''' Else.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        pieChartConfig(1)
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        pieChartConfig(2)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        pieChartConfig(3)
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        pieChartConfig(4)
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        pieChartConfig(5)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pieChartConfig(6)
    End Sub
#Region "exportar"
    Private Sub btnSaveGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGraphic.Click
        exportarGrafico()
    End Sub
    ''' <summary>
    ''' Saves the chart as a PNG after the user picks a path, starting in the export folder. The
    ''' suggested file name carries the chart type in capitals plus the date and time.
    ''' </summary>
    Public Sub exportarGrafico()
        Try
            Call crearDirs()
            Dim SaveFileDialog1 As New SaveFileDialog
            SaveFileDialog1.Title = idioma.traducir("Guardar gráfico..", False)
            SaveFileDialog1.InitialDirectory = d_export
            SaveFileDialog1.Filter = "Imagen PNG|*.png"
            SaveFileDialog1.DefaultExt = ".png"
            SaveFileDialog1.AddExtension = True
            Dim s As New Size 'Dado que el tamaño de la función SaveAs devuelve imagenes distorsionadas, calculamos o usamos un tamaño usual.
            If PIECHART.AutoSizePie = True Then
                s = New Size(PIECHART.Bounds.Width, PIECHART.Bounds.Height)
            Else
                s = PIECHART.GetChartSize(PIECHART.Padding)
            End If
            SaveFileDialog1.FileName = "PROMETEO [" & TIPOGRAFICO.Text.ToUpper & "] [" & getFecha("-") & " (" & getHora(".") & ")]"
            If (SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Try
                    ' The saved image is rendered at 800×600 using the chart's padding.
                    s = New Size(800, 600)
                    PIECHART.SaveAs(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png, s, PIECHART.Padding)
                    ' The folder prompt appears only if the file exists after saving. A failure
                    ' while saving goes to criticalError, while failures elsewhere in the method
                    ' are ignored.
                    If My.Computer.FileSystem.FileExists(SaveFileDialog1.FileName) Then
                        If mybox(4, idioma.traducir("AVISO", False), idioma.traducir("¿Deseas cargar el directorio de exportación?", False)) Then
                            abrirRuta(System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName))
                        End If
                    End If
                Catch ex As Exception
                    criticalError()
                End Try
            End If
        Catch ex As Exception : End Try
    End Sub
#End Region
#Region "Rango"
    ''' <summary>
    ''' Set while the code changes combo selections itself, so their handlers skip refresh requests
    ''' and offset recalculation.
    ''' </summary>
    Public NO_UPDATE As Boolean = False
    Private Sub OFFSET_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles OFFSET.SelectedIndexChanged 'Desplazar fragmento
        If NO_UPDATE = False Then
            calcularOffSet()
        End If
    End Sub
    ''' <summary>
    ''' Highlights at most one slice. All offsets are reset to 0, then the first slice whose text
    ''' matches the combo text, ignoring case, is pulled out by 40. Nothing happens with one slice
    ''' or fewer, and index 0 ("no offset") leaves every slice at 0. Example: picking combo entry 3
    ''' moves only the slice added third, provided the texts are unique.
    ''' </summary>
    Public Sub calcularOffSet()
        If OFFSET.Text = "" Or OFFSET.SelectedIndex = -1 Or PIECHART.Items.Count <= 1 Then Exit Sub
        Try
            For Each item As PieChartItem In Me.PIECHART.Items 'Bucle que reiniciara el offset de ls elementos para establecer solo 1 elem. como desplazado
                item.Offset = 0.0F
            Next
            If (OFFSET.SelectedIndex > 0) Then 'Bucle para encontrar el elemento y establecerlo como offset
                For Each item As PieChartItem In Me.PIECHART.Items
                    If (item.Text.ToLower = OFFSET.Text.ToLower) Then 'Necesitamos pasarlo a minusculas porque el Text del la itemPie está en minusculas
                        item.Offset = 40
                        Exit Sub
                    End If
                Next
            End If
        Catch ex As Exception : End Try
    End Sub
#End Region

#Region "TIPO"
    ''' <summary>
    ''' Adds the four chart types in a fixed order. Other handlers test the index (0 genres, 1 and 2
    ''' hours of use, 3 games vs programs), so reordering the entries changes their behaviour.
    ''' </summary>
    Public Sub cargarTiposDeGrafico()
        Try
            TIPOGRAFICO.Items.Clear()
            TIPOGRAFICO.Items.Add(idioma.traducir("Juegos (Géneros)", False))
            TIPOGRAFICO.Items.Add(idioma.traducir("Juegos (Horas de uso)", False))
            TIPOGRAFICO.Items.Add(idioma.traducir("Programas (Horas de uso)", False))
            TIPOGRAFICO.Items.Add(idioma.traducir("Juegos VS Programas", False))
            ' The selection is wrapped in NO_UPDATE so filling the list does not request a
            ' rebuild.
            NO_UPDATE = True : TIPOGRAFICO.SelectedIndex = 0 : NO_UPDATE = False
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Type 3 disables the region limit, and the side panel is offered only for types 0–2.
    ''' </summary>
    Private Sub TIPOGRAFICO_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TIPOGRAFICO.SelectedIndexChanged
        If NO_UPDATE = False Then SOLICITUD_ACTUALIZAR = True
        If (Me.TIPOGRAFICO.SelectedIndex = 3) Then MAX_REGIONS.Enabled = False Else MAX_REGIONS.Enabled = True
        mostrarPanelLateral()
    End Sub
    ''' <summary>
    ''' Changing the region limit or the increment option only requests a rebuild; the chart itself
    ''' is not changed here.
    ''' </summary>
    Private Sub MAX_REGIONS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MAX_REGIONS.SelectedIndexChanged
        If NO_UPDATE = False Then SOLICITUD_ACTUALIZAR = True
    End Sub
    Private Sub opcINCREMENTO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opcINCREMENTO.CheckedChanged
        If NO_UPDATE = False Then SOLICITUD_ACTUALIZAR = True
    End Sub
#End Region
#Region "AVISO - Recopilando moodificaciones"
    ''' <summary>
    ''' Loading overlay shown during long updates; cargando only moves the bar while the overlay is
    ''' visible.
    ''' </summary>
    Public Sub showAvisoCarga()
        Me.pcarga.Visible = True
        Me.pcarga.BringToFront()
    End Sub
    Public Sub hideAvisoCarga()
        ' Maximum is set before Value so the reset stays in range.
        Me.barra.Maximum = 1
        Me.barra.Value = 0
        Me.pcarga.Visible = False
    End Sub
    ''' <summary>
    ''' Keeps the window painting during work on the UI thread by pumping messages and sleeping 1 ms
    ''' per call. val must lie between the bar's Minimum and max. Maximum is set first, so for
    ''' example val 5 with max 10 is accepted even if the previous maximum was 1.
    ''' </summary>
    Public Sub cargando(ByVal val As Integer, ByVal max As Integer)
        If Me.pcarga.Visible = True Then
            Application.DoEvents()
            Thread.Sleep(1)
            Me.barra.Maximum = max
            Me.barra.Value = val
        End If
    End Sub
#End Region
#Region "Colores Aleatorios"
    ''' <summary>
    ''' Switches back to incremental colours. Existing slices keep their colours until the chart is
    ''' rebuilt, because colours are chosen only in addRegion.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Me.USAR_COLORES_ALEATORIOS = False
        SOLICITUD_ACTUALIZAR = True
    End Sub
    ''' <summary>
    ''' Switches to random colours; as with the link above, only slices added afterwards are
    ''' affected.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.USAR_COLORES_ALEATORIOS = True
        SOLICITUD_ACTUALIZAR = True
    End Sub
#End Region
#Region "Elementos leterales"
    Public Sub agregarCtrl(ByVal T As String, ByVal F As String, ByVal I As String, ByVal G As String, ByVal mostrarAmpliado As Boolean)
        Try
            If My.Computer.FileSystem.FileExists(I) = False Then
                I = d_caratulas & I & ".png"
            End If

            If My.Computer.FileSystem.FileExists(I) = False Then
                Exit Sub
            End If

            ' Each new entry is docked to the top and brought to the front. Docking lays out
            ' controls in reverse z-order, so each entry lands below the ones added before it.
            Dim controlPopUP As New elemPopUp(T, F, I, G, mostrarAmpliado)
            Me.plateral.Controls.Add(controlPopUP)
            controlPopUP.Dock = DockStyle.Top 'Posición
            controlPopUP.BringToFront()
        Catch ex As Exception : End Try
    End Sub
#End Region
#Region "Eventos"
    ''' <summary>
    ''' Slice clicks only set shared request values. For the hours charts (1 and 2), the slice text
    ''' is looked up in DATOS_NOMBRES and its file becomes SOLICITUD_FICHA; duplicate names resolve
    ''' to the first match. For the genre chart (0), the genre is taken from the text.
    ''' </summary>
    Private Sub PIECHART_ItemClicked(ByVal sender As Object, ByVal e As PhoenixGraphics.Windows.Forms.PieChart.PieChartItemEventArgs) Handles PIECHART.ItemClicked
        If (TIPOGRAFICO.SelectedIndex = 1 Or TIPOGRAFICO.SelectedIndex = 2) Then
            Try
                Dim index As Integer = Me.DATOS_NOMBRES.IndexOf(e.Item.Text)
                If (index <> -1) Then SOLICITUD_FICHA = DATOS_FILES(index) 'Obtenemos el nombre del fichero original (para cargar la ficha)
            Catch ex As Exception : End Try
        ElseIf (TIPOGRAFICO.SelectedIndex = 0) Then 'Grafico de generos
            Try
                ' Splits "genre (count)" at " (": "Action (12)" becomes "Action·12)" and then two
                ' parts, the first being the genre. A name that itself contains " (" yields more
                ' parts and is ignored.
                Dim str As String = e.Item.Text.Replace(" (", "·")
                Dim pos() As String = str.Split(New Char() {"·"c})
                If pos.Length = 2 Then
                    Dim G As String = pos(0)
                    SOLICITUD_ELEMS_X_GENERO = G
                End If
            Catch ex As Exception : End Try
        End If
    End Sub
    Private Sub PIECHART_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PIECHART.Click

    End Sub
    '------------------
    Public Sub mostrarPanelLateral()
        ' The panel appears only for chart types 0–2, only with at least one entry, and only when
        ' OPC_ShowElems is ticked.
        If (TIPOGRAFICO.SelectedIndex = 0) Or (TIPOGRAFICO.SelectedIndex = 1) Or (TIPOGRAFICO.SelectedIndex = 2) Then
            If (plateral.Controls.Count > 0) Then
                plateral.Visible = OPC_ShowElems.Checked
            Else
                plateral.Visible = False
            End If
        Else
            plateral.Visible = False
        End If
    End Sub
    Private Sub OPC_ShowElems_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPC_ShowElems.CheckedChanged
        mostrarPanelLateral()
    End Sub
    ''' <summary>
    ''' Disposing a child removes it from the panel, so the loop keeps taking index 0 and ends once
    ''' the panel is empty. ESTADO_AMPLIADO is then reset, and the now empty panel is hidden.
    ''' </summary>
    Public Sub borrarPanelLateral()
        While Me.plateral.Controls.Count > 0
            Me.plateral.Controls(0).Dispose()
        End While
        Me.plateral.Controls.Clear()
        ESTADO_AMPLIADO = True
        mostrarPanelLateral()
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
    End Sub
    ''' <summary>
    ''' Hides the panel while each entry is enlarged, so the relayout happens out of view; DoEvents
    ''' and a 1 ms sleep per entry keep the window responsive. A child that is not an elemPopUp
    ''' makes the cast fail, and the swallowed exception leaves the panel hidden.
    ''' </summary>
    Public Sub expandir()
        Try
            plateral.Visible = False
            For Each ctrl As elemPopUp In plateral.Controls
                Application.DoEvents()
                Thread.Sleep(1)
                ctrl.ampliar()
            Next
            ESTADO_AMPLIADO = True
            If (plateral.Controls.Count > 0) Then
                OPC_ShowElems.Checked = True
                plateral.Visible = True
            Else
                plateral.Visible = False
            End If
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Mirrors expandir, but shrinks each entry with reducir and clears ESTADO_AMPLIADO.
    ''' </summary>
    Public Sub contraer()
        Try
            plateral.Visible = False
            For Each ctrl As elemPopUp In plateral.Controls
                Application.DoEvents()
                Thread.Sleep(1)
                ctrl.reducir()
            Next
            ESTADO_AMPLIADO = False
            If (plateral.Controls.Count > 0) Then
                ' Ticking OPC_ShowElems keeps the checkbox in line with the panel being shown.
                OPC_ShowElems.Checked = True
                plateral.Visible = True
            Else
                plateral.Visible = False
            End If
        Catch ex As Exception : End Try
    End Sub
#End Region
End Class
