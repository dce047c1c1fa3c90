Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.ptop = New System.Windows.Forms.Panel()
        Me.pmenu0 = New System.Windows.Forms.Panel()
        Me.pmenu2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.verParrilla = New System.Windows.Forms.PictureBox()
        Me.z1 = New System.Windows.Forms.PictureBox()
        Me.z2 = New System.Windows.Forms.PictureBox()
        Me.z3 = New System.Windows.Forms.PictureBox()
        Me.z4 = New System.Windows.Forms.PictureBox()
        Me.z5 = New System.Windows.Forms.PictureBox()
        Me.z6 = New System.Windows.Forms.PictureBox()
        Me.verPrograms = New System.Windows.Forms.PictureBox()
        Me.verGames = New System.Windows.Forms.PictureBox()
        Me.verStats = New System.Windows.Forms.PictureBox()
        Me.verLista = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirDelProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.modoLista = New System.Windows.Forms.ToolStripMenuItem()
        Me.modoParrilla = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuJuegos = New System.Windows.Forms.ToolStripMenuItem()
        Me.modoJuegos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTN_ADD_J1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_DEL1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuProgramas = New System.Windows.Forms.ToolStripMenuItem()
        Me.modoProgramas = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTN_ADD_P1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_DEL2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_OPCS = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnVerFiltro = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditorDeGénerosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuardarGaleriaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TodaLaColecciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoloLaParteVisibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.CambiarColorDeFondoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDeFondoPorDefectoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.VerImágenesExportadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.EstadísticasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestaurarUnaCopiaDeSeguridadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpcionesAvanzadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_CIBER = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BuscarActualizacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerPanelDeSoporteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÚltimasImágenesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JuegosGratuitosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepMenuRegistrar = New System.Windows.Forms.ToolStripSeparator()
        Me.btnMenuRegistrar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.WebOficialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LicenciaDeUsoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pmenu1 = New System.Windows.Forms.Panel()
        Me.phide = New System.Windows.Forms.Panel()
        Me.lista_generos0 = New System.Windows.Forms.ComboBox()
        Me.wbhide = New System.Windows.Forms.WebBrowser()
        Me.iPreviewND = New System.Windows.Forms.PictureBox()
        Me.istats1 = New System.Windows.Forms.PictureBox()
        Me.igrid1 = New System.Windows.Forms.PictureBox()
        Me.istats0 = New System.Windows.Forms.PictureBox()
        Me.iP1 = New System.Windows.Forms.PictureBox()
        Me.iJ1 = New System.Windows.Forms.PictureBox()
        Me.igrid0 = New System.Windows.Forms.PictureBox()
        Me.iP0 = New System.Windows.Forms.PictureBox()
        Me.iJ0 = New System.Windows.Forms.PictureBox()
        Me.ilist1 = New System.Windows.Forms.PictureBox()
        Me.ilist0 = New System.Windows.Forms.PictureBox()
        Me.iLic1 = New System.Windows.Forms.PictureBox()
        Me.iCon1 = New System.Windows.Forms.PictureBox()
        Me.iz1b = New System.Windows.Forms.PictureBox()
        Me.iz2b = New System.Windows.Forms.PictureBox()
        Me.iz1a = New System.Windows.Forms.PictureBox()
        Me.iz2a = New System.Windows.Forms.PictureBox()
        Me.iz3b = New System.Windows.Forms.PictureBox()
        Me.iLic0 = New System.Windows.Forms.PictureBox()
        Me.iCon0 = New System.Windows.Forms.PictureBox()
        Me.iz3a = New System.Windows.Forms.PictureBox()
        Me.iz4b = New System.Windows.Forms.PictureBox()
        Me.iPrograma2 = New System.Windows.Forms.PictureBox()
        Me.iz4a = New System.Windows.Forms.PictureBox()
        Me.iz5b = New System.Windows.Forms.PictureBox()
        Me.iPrograma1 = New System.Windows.Forms.PictureBox()
        Me.iz5a = New System.Windows.Forms.PictureBox()
        Me.iz6b = New System.Windows.Forms.PictureBox()
        Me.isombra = New System.Windows.Forms.PictureBox()
        Me.iz6a = New System.Windows.Forms.PictureBox()
        Me.iJuego2 = New System.Windows.Forms.PictureBox()
        Me.iJuego1 = New System.Windows.Forms.PictureBox()
        Me.iMoradoClaro = New System.Windows.Forms.Panel()
        Me.iMoradoOsc = New System.Windows.Forms.Panel()
        Me.imin0 = New System.Windows.Forms.Panel()
        Me.imin1 = New System.Windows.Forms.Panel()
        Me.imax0 = New System.Windows.Forms.Panel()
        Me.imax1 = New System.Windows.Forms.Panel()
        Me.icls0 = New System.Windows.Forms.Panel()
        Me.icls1 = New System.Windows.Forms.Panel()
        Me.miniLogo = New System.Windows.Forms.PictureBox()
        Me.tituloPrograma = New System.Windows.Forms.Label()
        Me.btnMin = New System.Windows.Forms.Panel()
        Me.btnMax = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Panel()
        Me.pmain = New System.Windows.Forms.Panel()
        Me.panelCarga = New System.Windows.Forms.Panel()
        Me.textoCarga = New System.Windows.Forms.Label()
        Me.pVisorLista = New System.Windows.Forms.Panel()
        Me.VisorLista = New System.Windows.Forms.Panel()
        Me.p4 = New System.Windows.Forms.Panel()
        Me.p3 = New System.Windows.Forms.Panel()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.VisorParrilla = New Prometeo.parrilla()
        Me.pborderight = New System.Windows.Forms.Panel()
        Me.pbordeleft = New System.Windows.Forms.Panel()
        Me.pbordetop = New System.Windows.Forms.Panel()
        Me.pbuscador = New System.Windows.Forms.Panel()
        Me.MostrarTodo = New System.Windows.Forms.Button()
        Me.lista_generos1 = New System.Windows.Forms.ComboBox()
        Me.busqueda = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pMarquesina = New System.Windows.Forms.Panel()
        Me.marquesina = New System.Windows.Forms.Label()
        Me.pbordedown = New System.Windows.Forms.Panel()
        Me.estadoRed = New System.Windows.Forms.PictureBox()
        Me.BTN_ADD_P2 = New System.Windows.Forms.PictureBox()
        Me.BTN_ADD_J2 = New System.Windows.Forms.PictureBox()
        Me.estadoLic = New System.Windows.Forms.PictureBox()
        Me.estado = New System.Windows.Forms.StatusStrip()
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.nicon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tmarquesina = New System.Windows.Forms.Timer(Me.components)
        Me.tfocus = New System.Windows.Forms.Timer(Me.components)
        Me.tmonitorizacion = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tPanelesExternos = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ptop.SuspendLayout()
        Me.pmenu0.SuspendLayout()
        Me.pmenu2.SuspendLayout()
        CType(Me.verParrilla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verGames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verStats, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verLista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        CType(Me.iPreviewND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.istats1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.igrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.istats0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.igrid0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iP0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iJ0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ilist1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ilist0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iLic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iCon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz3b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iLic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iCon0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz4b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPrograma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz4a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz5b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPrograma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz5a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz6b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.isombra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iz6a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iJuego2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iJuego1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pmain.SuspendLayout()
        Me.panelCarga.SuspendLayout()
        Me.pVisorLista.SuspendLayout()
        Me.pbordetop.SuspendLayout()
        Me.pbuscador.SuspendLayout()
        Me.pMarquesina.SuspendLayout()
        Me.pbordedown.SuspendLayout()
        CType(Me.estadoRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BTN_ADD_P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BTN_ADD_J2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.estadoLic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ptop
        '
        Me.ptop.BackColor = System.Drawing.Color.Black
        Me.ptop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ptop.Controls.Add(Me.pmenu0)
        Me.ptop.Dock = System.Windows.Forms.DockStyle.Top
        Me.ptop.Location = New System.Drawing.Point(0, 0)
        Me.ptop.Name = "ptop"
        Me.ptop.Size = New System.Drawing.Size(1024, 80)
        Me.ptop.TabIndex = 1
        '
        'pmenu0
        '
        Me.pmenu0.BackColor = System.Drawing.Color.Black
        Me.pmenu0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pmenu0.Controls.Add(Me.pmenu2)
        Me.pmenu0.Controls.Add(Me.pmenu1)
        Me.pmenu0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmenu0.Location = New System.Drawing.Point(0, 0)
        Me.pmenu0.Name = "pmenu0"
        Me.pmenu0.Size = New System.Drawing.Size(1024, 80)
        Me.pmenu0.TabIndex = 3
        '
        'pmenu2
        '
        Me.pmenu2.BackgroundImage = CType(resources.GetObject("pmenu2.BackgroundImage"), System.Drawing.Image)
        Me.pmenu2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pmenu2.Controls.Add(Me.Label3)
        Me.pmenu2.Controls.Add(Me.Label17)
        Me.pmenu2.Controls.Add(Me.verParrilla)
        Me.pmenu2.Controls.Add(Me.z1)
        Me.pmenu2.Controls.Add(Me.z2)
        Me.pmenu2.Controls.Add(Me.z3)
        Me.pmenu2.Controls.Add(Me.z4)
        Me.pmenu2.Controls.Add(Me.z5)
        Me.pmenu2.Controls.Add(Me.z6)
        Me.pmenu2.Controls.Add(Me.verPrograms)
        Me.pmenu2.Controls.Add(Me.verGames)
        Me.pmenu2.Controls.Add(Me.verStats)
        Me.pmenu2.Controls.Add(Me.verLista)
        Me.pmenu2.Controls.Add(Me.MenuStrip1)
        Me.pmenu2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmenu2.Location = New System.Drawing.Point(0, 36)
        Me.pmenu2.Name = "pmenu2"
        Me.pmenu2.Size = New System.Drawing.Size(1024, 44)
        Me.pmenu2.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(863, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "|"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(922, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 77
        Me.Label17.Text = "|"
        '
        'verParrilla
        '
        Me.verParrilla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verParrilla.BackColor = System.Drawing.Color.Transparent
        Me.verParrilla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.verParrilla.Image = CType(resources.GetObject("verParrilla.Image"), System.Drawing.Image)
        Me.verParrilla.Location = New System.Drawing.Point(787, 6)
        Me.verParrilla.Name = "verParrilla"
        Me.verParrilla.Size = New System.Drawing.Size(32, 32)
        Me.verParrilla.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.verParrilla.TabIndex = 6
        Me.verParrilla.TabStop = False
        Me.tip.SetToolTip(Me.verParrilla, "Mostrar elementos en modo PARRILLA")
        '
        'z1
        '
        Me.z1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.z1.BackColor = System.Drawing.Color.Transparent
        Me.z1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.z1.Image = CType(resources.GetObject("z1.Image"), System.Drawing.Image)
        Me.z1.Location = New System.Drawing.Point(609, 12)
        Me.z1.Name = "z1"
        Me.z1.Size = New System.Drawing.Size(20, 20)
        Me.z1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.z1.TabIndex = 6
        Me.z1.TabStop = False
        Me.tip.SetToolTip(Me.z1, "Cambiar tamaño de los elementos")
        Me.z1.Visible = False
        '
        'z2
        '
        Me.z2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.z2.BackColor = System.Drawing.Color.Transparent
        Me.z2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.z2.Image = CType(resources.GetObject("z2.Image"), System.Drawing.Image)
        Me.z2.Location = New System.Drawing.Point(637, 12)
        Me.z2.Name = "z2"
        Me.z2.Size = New System.Drawing.Size(20, 20)
        Me.z2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.z2.TabIndex = 6
        Me.z2.TabStop = False
        Me.tip.SetToolTip(Me.z2, "Cambiar tamaño de los elementos")
        Me.z2.Visible = False
        '
        'z3
        '
        Me.z3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.z3.BackColor = System.Drawing.Color.Transparent
        Me.z3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.z3.Image = CType(resources.GetObject("z3.Image"), System.Drawing.Image)
        Me.z3.Location = New System.Drawing.Point(665, 12)
        Me.z3.Name = "z3"
        Me.z3.Size = New System.Drawing.Size(20, 20)
        Me.z3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.z3.TabIndex = 6
        Me.z3.TabStop = False
        Me.tip.SetToolTip(Me.z3, "Cambiar tamaño de los elementos")
        Me.z3.Visible = False
        '
        'z4
        '
        Me.z4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.z4.BackColor = System.Drawing.Color.Transparent
        Me.z4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.z4.Image = CType(resources.GetObject("z4.Image"), System.Drawing.Image)
        Me.z4.Location = New System.Drawing.Point(693, 12)
        Me.z4.Name = "z4"
        Me.z4.Size = New System.Drawing.Size(20, 20)
        Me.z4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.z4.TabIndex = 6
        Me.z4.TabStop = False
        Me.tip.SetToolTip(Me.z4, "Cambiar tamaño de los elementos")
        Me.z4.Visible = False
        '
        'z5
        '
        Me.z5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.z5.BackColor = System.Drawing.Color.Transparent
        Me.z5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.z5.Image = CType(resources.GetObject("z5.Image"), System.Drawing.Image)
        Me.z5.Location = New System.Drawing.Point(721, 12)
        Me.z5.Name = "z5"
        Me.z5.Size = New System.Drawing.Size(20, 20)
        Me.z5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.z5.TabIndex = 6
        Me.z5.TabStop = False
        Me.tip.SetToolTip(Me.z5, "Cambiar tamaño de los elementos")
        Me.z5.Visible = False
        '
        'z6
        '
        Me.z6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.z6.BackColor = System.Drawing.Color.Transparent
        Me.z6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.z6.Image = CType(resources.GetObject("z6.Image"), System.Drawing.Image)
        Me.z6.Location = New System.Drawing.Point(749, 12)
        Me.z6.Name = "z6"
        Me.z6.Size = New System.Drawing.Size(20, 20)
        Me.z6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.z6.TabIndex = 6
        Me.z6.TabStop = False
        Me.tip.SetToolTip(Me.z6, "Cambiar tamaño de los elementos")
        Me.z6.Visible = False
        '
        'verPrograms
        '
        Me.verPrograms.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verPrograms.BackColor = System.Drawing.Color.Transparent
        Me.verPrograms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.verPrograms.Image = CType(resources.GetObject("verPrograms.Image"), System.Drawing.Image)
        Me.verPrograms.Location = New System.Drawing.Point(980, 6)
        Me.verPrograms.Name = "verPrograms"
        Me.verPrograms.Size = New System.Drawing.Size(32, 32)
        Me.verPrograms.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.verPrograms.TabIndex = 6
        Me.verPrograms.TabStop = False
        Me.tip.SetToolTip(Me.verPrograms, "Mostrar PROGRAMAS")
        '
        'verGames
        '
        Me.verGames.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verGames.BackColor = System.Drawing.Color.Transparent
        Me.verGames.Cursor = System.Windows.Forms.Cursors.Hand
        Me.verGames.Image = CType(resources.GetObject("verGames.Image"), System.Drawing.Image)
        Me.verGames.Location = New System.Drawing.Point(942, 6)
        Me.verGames.Name = "verGames"
        Me.verGames.Size = New System.Drawing.Size(32, 32)
        Me.verGames.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.verGames.TabIndex = 6
        Me.verGames.TabStop = False
        Me.tip.SetToolTip(Me.verGames, "Mostrar JUEGOS")
        '
        'verStats
        '
        Me.verStats.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verStats.BackColor = System.Drawing.Color.Transparent
        Me.verStats.Cursor = System.Windows.Forms.Cursors.Hand
        Me.verStats.Image = CType(resources.GetObject("verStats.Image"), System.Drawing.Image)
        Me.verStats.Location = New System.Drawing.Point(884, 6)
        Me.verStats.Name = "verStats"
        Me.verStats.Size = New System.Drawing.Size(32, 32)
        Me.verStats.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.verStats.TabIndex = 6
        Me.verStats.TabStop = False
        Me.tip.SetToolTip(Me.verStats, "Mostrar/Ocultar estadísticas.")
        '
        'verLista
        '
        Me.verLista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verLista.BackColor = System.Drawing.Color.Transparent
        Me.verLista.Cursor = System.Windows.Forms.Cursors.Hand
        Me.verLista.Image = CType(resources.GetObject("verLista.Image"), System.Drawing.Image)
        Me.verLista.Location = New System.Drawing.Point(825, 6)
        Me.verLista.Name = "verLista"
        Me.verLista.Size = New System.Drawing.Size(32, 32)
        Me.verLista.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.verLista.TabIndex = 6
        Me.verLista.TabStop = False
        Me.tip.SetToolTip(Me.verLista, "Mostrar elementos en modo LISTA")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.VerToolStripMenuItem, Me.menuJuegos, Me.menuProgramas, Me.MENU_OPCS, Me.MENU_CIBER, Me.AyudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(6, 7)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(590, 28)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirDelProgramaToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArchivoToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(69, 24)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'SalirDelProgramaToolStripMenuItem
        '
        Me.SalirDelProgramaToolStripMenuItem.Name = "SalirDelProgramaToolStripMenuItem"
        Me.SalirDelProgramaToolStripMenuItem.Size = New System.Drawing.Size(202, 24)
        Me.SalirDelProgramaToolStripMenuItem.Text = "Salir del programa.."
        '
        'VerToolStripMenuItem
        '
        Me.VerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.modoLista, Me.modoParrilla})
        Me.VerToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.VerToolStripMenuItem.Name = "VerToolStripMenuItem"
        Me.VerToolStripMenuItem.Size = New System.Drawing.Size(42, 24)
        Me.VerToolStripMenuItem.Text = "Ver"
        '
        'modoLista
        '
        Me.modoLista.Checked = True
        Me.modoLista.CheckState = System.Windows.Forms.CheckState.Checked
        Me.modoLista.Name = "modoLista"
        Me.modoLista.Size = New System.Drawing.Size(165, 24)
        Me.modoLista.Text = "Modo Lista"
        '
        'modoParrilla
        '
        Me.modoParrilla.Name = "modoParrilla"
        Me.modoParrilla.Size = New System.Drawing.Size(165, 24)
        Me.modoParrilla.Text = "Modo Parrilla"
        '
        'menuJuegos
        '
        Me.menuJuegos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.modoJuegos, Me.ToolStripSeparator1, Me.BTN_ADD_J1, Me.BTN_DEL1})
        Me.menuJuegos.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuJuegos.ForeColor = System.Drawing.Color.White
        Me.menuJuegos.Name = "menuJuegos"
        Me.menuJuegos.Size = New System.Drawing.Size(63, 24)
        Me.menuJuegos.Text = "Juegos"
        '
        'modoJuegos
        '
        Me.modoJuegos.Checked = True
        Me.modoJuegos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.modoJuegos.Name = "modoJuegos"
        Me.modoJuegos.Size = New System.Drawing.Size(185, 24)
        Me.modoJuegos.Text = "Ver juegos.."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(182, 6)
        '
        'BTN_ADD_J1
        '
        Me.BTN_ADD_J1.Name = "BTN_ADD_J1"
        Me.BTN_ADD_J1.Size = New System.Drawing.Size(185, 24)
        Me.BTN_ADD_J1.Text = "Añadir un juego.."
        '
        'BTN_DEL1
        '
        Me.BTN_DEL1.Name = "BTN_DEL1"
        Me.BTN_DEL1.Size = New System.Drawing.Size(185, 24)
        Me.BTN_DEL1.Text = "Borrar todo.."
        '
        'menuProgramas
        '
        Me.menuProgramas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.modoProgramas, Me.ToolStripSeparator6, Me.BTN_ADD_P1, Me.BTN_DEL2})
        Me.menuProgramas.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuProgramas.ForeColor = System.Drawing.Color.White
        Me.menuProgramas.Name = "menuProgramas"
        Me.menuProgramas.Size = New System.Drawing.Size(91, 24)
        Me.menuProgramas.Text = "Programas"
        '
        'modoProgramas
        '
        Me.modoProgramas.Name = "modoProgramas"
        Me.modoProgramas.Size = New System.Drawing.Size(213, 24)
        Me.modoProgramas.Text = "Ver programas.."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(210, 6)
        '
        'BTN_ADD_P1
        '
        Me.BTN_ADD_P1.Name = "BTN_ADD_P1"
        Me.BTN_ADD_P1.Size = New System.Drawing.Size(213, 24)
        Me.BTN_ADD_P1.Text = "Añadir un programa.."
        '
        'BTN_DEL2
        '
        Me.BTN_DEL2.Name = "BTN_DEL2"
        Me.BTN_DEL2.Size = New System.Drawing.Size(213, 24)
        Me.BTN_DEL2.Text = "Borrar todo.."
        '
        'MENU_OPCS
        '
        Me.MENU_OPCS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnVerFiltro, Me.ToolStripSeparator24, Me.EditorDeGénerosToolStripMenuItem, Me.ToolStripSeparator16, Me.GuardarGaleriaToolStripMenuItem, Me.ToolStripSeparator7, Me.EstadísticasToolStripMenuItem, Me.ToolStripSeparator11, Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem, Me.ToolStripSeparator17, Me.OpcionesAvanzadasToolStripMenuItem})
        Me.MENU_OPCS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU_OPCS.ForeColor = System.Drawing.Color.White
        Me.MENU_OPCS.Name = "MENU_OPCS"
        Me.MENU_OPCS.Size = New System.Drawing.Size(80, 24)
        Me.MENU_OPCS.Text = "Opciones"
        '
        'btnVerFiltro
        '
        Me.btnVerFiltro.Checked = True
        Me.btnVerFiltro.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btnVerFiltro.Name = "btnVerFiltro"
        Me.btnVerFiltro.Size = New System.Drawing.Size(236, 24)
        Me.btnVerFiltro.Text = "Ver filtrado rápido"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(233, 6)
        '
        'EditorDeGénerosToolStripMenuItem
        '
        Me.EditorDeGénerosToolStripMenuItem.Name = "EditorDeGénerosToolStripMenuItem"
        Me.EditorDeGénerosToolStripMenuItem.Size = New System.Drawing.Size(236, 24)
        Me.EditorDeGénerosToolStripMenuItem.Text = "Editor de Géneros.."
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(233, 6)
        '
        'GuardarGaleriaToolStripMenuItem
        '
        Me.GuardarGaleriaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TodaLaColecciónToolStripMenuItem, Me.SoloLaParteVisibleToolStripMenuItem, Me.ToolStripSeparator13, Me.CambiarColorDeFondoToolStripMenuItem, Me.ColorDeFondoPorDefectoToolStripMenuItem, Me.ToolStripSeparator14, Me.VerImágenesExportadasToolStripMenuItem})
        Me.GuardarGaleriaToolStripMenuItem.Name = "GuardarGaleriaToolStripMenuItem"
        Me.GuardarGaleriaToolStripMenuItem.Size = New System.Drawing.Size(236, 24)
        Me.GuardarGaleriaToolStripMenuItem.Text = "Exportar una imagen de.."
        '
        'TodaLaColecciónToolStripMenuItem
        '
        Me.TodaLaColecciónToolStripMenuItem.Name = "TodaLaColecciónToolStripMenuItem"
        Me.TodaLaColecciónToolStripMenuItem.Size = New System.Drawing.Size(247, 24)
        Me.TodaLaColecciónToolStripMenuItem.Text = "Toda la colección"
        '
        'SoloLaParteVisibleToolStripMenuItem
        '
        Me.SoloLaParteVisibleToolStripMenuItem.Name = "SoloLaParteVisibleToolStripMenuItem"
        Me.SoloLaParteVisibleToolStripMenuItem.Size = New System.Drawing.Size(247, 24)
        Me.SoloLaParteVisibleToolStripMenuItem.Text = "Solo la parte visible"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(244, 6)
        '
        'CambiarColorDeFondoToolStripMenuItem
        '
        Me.CambiarColorDeFondoToolStripMenuItem.Name = "CambiarColorDeFondoToolStripMenuItem"
        Me.CambiarColorDeFondoToolStripMenuItem.Size = New System.Drawing.Size(247, 24)
        Me.CambiarColorDeFondoToolStripMenuItem.Text = "Cambiar color de fondo.."
        '
        'ColorDeFondoPorDefectoToolStripMenuItem
        '
        Me.ColorDeFondoPorDefectoToolStripMenuItem.Name = "ColorDeFondoPorDefectoToolStripMenuItem"
        Me.ColorDeFondoPorDefectoToolStripMenuItem.Size = New System.Drawing.Size(247, 24)
        Me.ColorDeFondoPorDefectoToolStripMenuItem.Text = "Color de fondo por defecto"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(244, 6)
        '
        'VerImágenesExportadasToolStripMenuItem
        '
        Me.VerImágenesExportadasToolStripMenuItem.Name = "VerImágenesExportadasToolStripMenuItem"
        Me.VerImágenesExportadasToolStripMenuItem.Size = New System.Drawing.Size(247, 24)
        Me.VerImágenesExportadasToolStripMenuItem.Text = "Ver imágenes exportadas.."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(233, 6)
        '
        'EstadísticasToolStripMenuItem
        '
        Me.EstadísticasToolStripMenuItem.Name = "EstadísticasToolStripMenuItem"
        Me.EstadísticasToolStripMenuItem.Size = New System.Drawing.Size(236, 24)
        Me.EstadísticasToolStripMenuItem.Text = "Mostrar Estadísticas.."
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(233, 6)
        '
        'RealizarUnaCopiaDeSeguridadToolStripMenuItem
        '
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem1, Me.RestaurarUnaCopiaDeSeguridadToolStripMenuItem})
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem.Name = "RealizarUnaCopiaDeSeguridadToolStripMenuItem"
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem.Size = New System.Drawing.Size(236, 24)
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem.Text = "Copias de seguridad.."
        '
        'RealizarUnaCopiaDeSeguridadToolStripMenuItem1
        '
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem1.Name = "RealizarUnaCopiaDeSeguridadToolStripMenuItem1"
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem1.Size = New System.Drawing.Size(297, 24)
        Me.RealizarUnaCopiaDeSeguridadToolStripMenuItem1.Text = "Realizar una copia de seguridad.."
        '
        'RestaurarUnaCopiaDeSeguridadToolStripMenuItem
        '
        Me.RestaurarUnaCopiaDeSeguridadToolStripMenuItem.Name = "RestaurarUnaCopiaDeSeguridadToolStripMenuItem"
        Me.RestaurarUnaCopiaDeSeguridadToolStripMenuItem.Size = New System.Drawing.Size(297, 24)
        Me.RestaurarUnaCopiaDeSeguridadToolStripMenuItem.Text = "Restaurar una copia de seguridad.."
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(233, 6)
        '
        'OpcionesAvanzadasToolStripMenuItem
        '
        Me.OpcionesAvanzadasToolStripMenuItem.Name = "OpcionesAvanzadasToolStripMenuItem"
        Me.OpcionesAvanzadasToolStripMenuItem.Size = New System.Drawing.Size(236, 24)
        Me.OpcionesAvanzadasToolStripMenuItem.Text = "Opciones avanzadas.."
        '
        'MENU_CIBER
        '
        Me.MENU_CIBER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12})
        Me.MENU_CIBER.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU_CIBER.ForeColor = System.Drawing.Color.White
        Me.MENU_CIBER.Name = "MENU_CIBER"
        Me.MENU_CIBER.Size = New System.Drawing.Size(84, 24)
        Me.MENU_CIBER.Text = "CiberCafé"
        Me.MENU_CIBER.Visible = False
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(146, 24)
        Me.ToolStripMenuItem12.Text = "Desactivar"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercaDeToolStripMenuItem, Me.ToolStripSeparator4, Me.BuscarActualizacionesToolStripMenuItem, Me.VerPanelDeSoporteToolStripMenuItem, Me.ToolStripSeparator2, Me.ÚltimasImágenesToolStripMenuItem, Me.JuegosGratuitosToolStripMenuItem, Me.sepMenuRegistrar, Me.btnMenuRegistrar, Me.ToolStripSeparator5, Me.WebOficialToolStripMenuItem, Me.ToolStripSeparator3, Me.LicenciaDeUsoToolStripMenuItem})
        Me.AyudaToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(61, 24)
        Me.AyudaToolStripMenuItem.Text = "Ayuda"
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(261, 24)
        Me.AcercaDeToolStripMenuItem.Text = "Acerca de.."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(258, 6)
        '
        'BuscarActualizacionesToolStripMenuItem
        '
        Me.BuscarActualizacionesToolStripMenuItem.Name = "BuscarActualizacionesToolStripMenuItem"
        Me.BuscarActualizacionesToolStripMenuItem.Size = New System.Drawing.Size(261, 24)
        Me.BuscarActualizacionesToolStripMenuItem.Text = "Buscar actualizaciones.."
        '
        'VerPanelDeSoporteToolStripMenuItem
        '
        Me.VerPanelDeSoporteToolStripMenuItem.Name = "VerPanelDeSoporteToolStripMenuItem"
        Me.VerPanelDeSoporteToolStripMenuItem.Size = New System.Drawing.Size(261, 24)
        Me.VerPanelDeSoporteToolStripMenuItem.Text = "Noticias y novedades.."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(258, 6)
        '
        'ÚltimasImágenesToolStripMenuItem
        '
        Me.ÚltimasImágenesToolStripMenuItem.Name = "ÚltimasImágenesToolStripMenuItem"
        Me.ÚltimasImágenesToolStripMenuItem.Size = New System.Drawing.Size(261, 24)
        Me.ÚltimasImágenesToolStripMenuItem.Text = "Últimas imágenes añadidas.."
        '
        'JuegosGratuitosToolStripMenuItem
        '
        Me.JuegosGratuitosToolStripMenuItem.Name = "JuegosGratuitosToolStripMenuItem"
        Me.JuegosGratuitosToolStripMenuItem.Size = New System.Drawing.Size(261, 24)
        Me.JuegosGratuitosToolStripMenuItem.Text = "Juegos gratuitos.."
        '
        'sepMenuRegistrar
        '
        Me.sepMenuRegistrar.Name = "sepMenuRegistrar"
        Me.sepMenuRegistrar.Size = New System.Drawing.Size(258, 6)
        '
        'btnMenuRegistrar
        '
        Me.btnMenuRegistrar.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMenuRegistrar.ForeColor = System.Drawing.Color.Firebrick
        Me.btnMenuRegistrar.Name = "btnMenuRegistrar"
        Me.btnMenuRegistrar.Size = New System.Drawing.Size(261, 24)
        Me.btnMenuRegistrar.Text = "Registrar.."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(258, 6)
        '
        'WebOficialToolStripMenuItem
        '
        Me.WebOficialToolStripMenuItem.Name = "WebOficialToolStripMenuItem"
        Me.WebOficialToolStripMenuItem.Size = New System.Drawing.Size(261, 24)
        Me.WebOficialToolStripMenuItem.Text = "Web Oficial.."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(258, 6)
        '
        'LicenciaDeUsoToolStripMenuItem
        '
        Me.LicenciaDeUsoToolStripMenuItem.Name = "LicenciaDeUsoToolStripMenuItem"
        Me.LicenciaDeUsoToolStripMenuItem.Size = New System.Drawing.Size(261, 24)
        Me.LicenciaDeUsoToolStripMenuItem.Text = "Licencia de uso.."
        '
        'pmenu1
        '
        Me.pmenu1.BackgroundImage = CType(resources.GetObject("pmenu1.BackgroundImage"), System.Drawing.Image)
        Me.pmenu1.Controls.Add(Me.phide)
        Me.pmenu1.Controls.Add(Me.miniLogo)
        Me.pmenu1.Controls.Add(Me.tituloPrograma)
        Me.pmenu1.Controls.Add(Me.btnMin)
        Me.pmenu1.Controls.Add(Me.btnMax)
        Me.pmenu1.Controls.Add(Me.btnClose)
        Me.pmenu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pmenu1.Location = New System.Drawing.Point(0, 0)
        Me.pmenu1.Name = "pmenu1"
        Me.pmenu1.Size = New System.Drawing.Size(1024, 36)
        Me.pmenu1.TabIndex = 3
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.lista_generos0)
        Me.phide.Controls.Add(Me.wbhide)
        Me.phide.Controls.Add(Me.iPreviewND)
        Me.phide.Controls.Add(Me.istats1)
        Me.phide.Controls.Add(Me.igrid1)
        Me.phide.Controls.Add(Me.istats0)
        Me.phide.Controls.Add(Me.iP1)
        Me.phide.Controls.Add(Me.iJ1)
        Me.phide.Controls.Add(Me.igrid0)
        Me.phide.Controls.Add(Me.iP0)
        Me.phide.Controls.Add(Me.iJ0)
        Me.phide.Controls.Add(Me.ilist1)
        Me.phide.Controls.Add(Me.ilist0)
        Me.phide.Controls.Add(Me.iLic1)
        Me.phide.Controls.Add(Me.iCon1)
        Me.phide.Controls.Add(Me.iz1b)
        Me.phide.Controls.Add(Me.iz2b)
        Me.phide.Controls.Add(Me.iz1a)
        Me.phide.Controls.Add(Me.iz2a)
        Me.phide.Controls.Add(Me.iz3b)
        Me.phide.Controls.Add(Me.iLic0)
        Me.phide.Controls.Add(Me.iCon0)
        Me.phide.Controls.Add(Me.iz3a)
        Me.phide.Controls.Add(Me.iz4b)
        Me.phide.Controls.Add(Me.iPrograma2)
        Me.phide.Controls.Add(Me.iz4a)
        Me.phide.Controls.Add(Me.iz5b)
        Me.phide.Controls.Add(Me.iPrograma1)
        Me.phide.Controls.Add(Me.iz5a)
        Me.phide.Controls.Add(Me.iz6b)
        Me.phide.Controls.Add(Me.isombra)
        Me.phide.Controls.Add(Me.iz6a)
        Me.phide.Controls.Add(Me.iJuego2)
        Me.phide.Controls.Add(Me.iJuego1)
        Me.phide.Controls.Add(Me.iMoradoClaro)
        Me.phide.Controls.Add(Me.iMoradoOsc)
        Me.phide.Controls.Add(Me.imin0)
        Me.phide.Controls.Add(Me.imin1)
        Me.phide.Controls.Add(Me.imax0)
        Me.phide.Controls.Add(Me.imax1)
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(165, 12)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(713, 273)
        Me.phide.TabIndex = 7
        Me.phide.Visible = False
        '
        'lista_generos0
        '
        Me.lista_generos0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lista_generos0.BackColor = System.Drawing.Color.Silver
        Me.lista_generos0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lista_generos0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lista_generos0.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lista_generos0.ForeColor = System.Drawing.Color.Black
        Me.lista_generos0.FormattingEnabled = True
        Me.lista_generos0.Location = New System.Drawing.Point(371, 7)
        Me.lista_generos0.Name = "lista_generos0"
        Me.lista_generos0.Size = New System.Drawing.Size(188, 26)
        Me.lista_generos0.TabIndex = 29
        '
        'wbhide
        '
        Me.wbhide.IsWebBrowserContextMenuEnabled = False
        Me.wbhide.Location = New System.Drawing.Point(289, 13)
        Me.wbhide.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbhide.Name = "wbhide"
        Me.wbhide.ScriptErrorsSuppressed = True
        Me.wbhide.ScrollBarsEnabled = False
        Me.wbhide.Size = New System.Drawing.Size(60, 20)
        Me.wbhide.TabIndex = 0
        Me.wbhide.Visible = False
        '
        'iPreviewND
        '
        Me.iPreviewND.Image = CType(resources.GetObject("iPreviewND.Image"), System.Drawing.Image)
        Me.iPreviewND.Location = New System.Drawing.Point(544, 65)
        Me.iPreviewND.Name = "iPreviewND"
        Me.iPreviewND.Size = New System.Drawing.Size(72, 72)
        Me.iPreviewND.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iPreviewND.TabIndex = 25
        Me.iPreviewND.TabStop = False
        '
        'istats1
        '
        Me.istats1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.istats1.BackColor = System.Drawing.Color.Transparent
        Me.istats1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.istats1.Image = CType(resources.GetObject("istats1.Image"), System.Drawing.Image)
        Me.istats1.Location = New System.Drawing.Point(544, 181)
        Me.istats1.Name = "istats1"
        Me.istats1.Size = New System.Drawing.Size(32, 32)
        Me.istats1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.istats1.TabIndex = 17
        Me.istats1.TabStop = False
        '
        'igrid1
        '
        Me.igrid1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.igrid1.BackColor = System.Drawing.Color.Transparent
        Me.igrid1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.igrid1.Image = CType(resources.GetObject("igrid1.Image"), System.Drawing.Image)
        Me.igrid1.Location = New System.Drawing.Point(629, 103)
        Me.igrid1.Name = "igrid1"
        Me.igrid1.Size = New System.Drawing.Size(32, 32)
        Me.igrid1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.igrid1.TabIndex = 17
        Me.igrid1.TabStop = False
        '
        'istats0
        '
        Me.istats0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.istats0.BackColor = System.Drawing.Color.Transparent
        Me.istats0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.istats0.Image = CType(resources.GetObject("istats0.Image"), System.Drawing.Image)
        Me.istats0.Location = New System.Drawing.Point(544, 143)
        Me.istats0.Name = "istats0"
        Me.istats0.Size = New System.Drawing.Size(32, 32)
        Me.istats0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.istats0.TabIndex = 17
        Me.istats0.TabStop = False
        '
        'iP1
        '
        Me.iP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iP1.BackColor = System.Drawing.Color.Transparent
        Me.iP1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iP1.Image = CType(resources.GetObject("iP1.Image"), System.Drawing.Image)
        Me.iP1.Location = New System.Drawing.Point(619, 181)
        Me.iP1.Name = "iP1"
        Me.iP1.Size = New System.Drawing.Size(32, 32)
        Me.iP1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iP1.TabIndex = 16
        Me.iP1.TabStop = False
        '
        'iJ1
        '
        Me.iJ1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iJ1.BackColor = System.Drawing.Color.Transparent
        Me.iJ1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iJ1.Image = CType(resources.GetObject("iJ1.Image"), System.Drawing.Image)
        Me.iJ1.Location = New System.Drawing.Point(582, 181)
        Me.iJ1.Name = "iJ1"
        Me.iJ1.Size = New System.Drawing.Size(32, 32)
        Me.iJ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iJ1.TabIndex = 16
        Me.iJ1.TabStop = False
        '
        'igrid0
        '
        Me.igrid0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.igrid0.BackColor = System.Drawing.Color.Transparent
        Me.igrid0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.igrid0.Image = CType(resources.GetObject("igrid0.Image"), System.Drawing.Image)
        Me.igrid0.Location = New System.Drawing.Point(629, 65)
        Me.igrid0.Name = "igrid0"
        Me.igrid0.Size = New System.Drawing.Size(32, 32)
        Me.igrid0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.igrid0.TabIndex = 17
        Me.igrid0.TabStop = False
        Me.tip.SetToolTip(Me.igrid0, "Mostrar elementos en modo PARRILLA")
        '
        'iP0
        '
        Me.iP0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iP0.BackColor = System.Drawing.Color.Transparent
        Me.iP0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iP0.Image = CType(resources.GetObject("iP0.Image"), System.Drawing.Image)
        Me.iP0.Location = New System.Drawing.Point(619, 143)
        Me.iP0.Name = "iP0"
        Me.iP0.Size = New System.Drawing.Size(32, 32)
        Me.iP0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iP0.TabIndex = 16
        Me.iP0.TabStop = False
        '
        'iJ0
        '
        Me.iJ0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iJ0.BackColor = System.Drawing.Color.Transparent
        Me.iJ0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iJ0.Image = CType(resources.GetObject("iJ0.Image"), System.Drawing.Image)
        Me.iJ0.Location = New System.Drawing.Point(582, 143)
        Me.iJ0.Name = "iJ0"
        Me.iJ0.Size = New System.Drawing.Size(32, 32)
        Me.iJ0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iJ0.TabIndex = 16
        Me.iJ0.TabStop = False
        '
        'ilist1
        '
        Me.ilist1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ilist1.BackColor = System.Drawing.Color.Transparent
        Me.ilist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ilist1.Image = CType(resources.GetObject("ilist1.Image"), System.Drawing.Image)
        Me.ilist1.Location = New System.Drawing.Point(667, 103)
        Me.ilist1.Name = "ilist1"
        Me.ilist1.Size = New System.Drawing.Size(32, 32)
        Me.ilist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ilist1.TabIndex = 16
        Me.ilist1.TabStop = False
        '
        'ilist0
        '
        Me.ilist0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ilist0.BackColor = System.Drawing.Color.Transparent
        Me.ilist0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ilist0.Image = CType(resources.GetObject("ilist0.Image"), System.Drawing.Image)
        Me.ilist0.Location = New System.Drawing.Point(667, 65)
        Me.ilist0.Name = "ilist0"
        Me.ilist0.Size = New System.Drawing.Size(32, 32)
        Me.ilist0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ilist0.TabIndex = 16
        Me.ilist0.TabStop = False
        Me.tip.SetToolTip(Me.ilist0, "Mostrar elementos en modo LISTA")
        '
        'iLic1
        '
        Me.iLic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iLic1.Image = CType(resources.GetObject("iLic1.Image"), System.Drawing.Image)
        Me.iLic1.Location = New System.Drawing.Point(366, 171)
        Me.iLic1.Name = "iLic1"
        Me.iLic1.Size = New System.Drawing.Size(150, 60)
        Me.iLic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iLic1.TabIndex = 15
        Me.iLic1.TabStop = False
        '
        'iCon1
        '
        Me.iCon1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iCon1.Image = CType(resources.GetObject("iCon1.Image"), System.Drawing.Image)
        Me.iCon1.Location = New System.Drawing.Point(210, 171)
        Me.iCon1.Name = "iCon1"
        Me.iCon1.Size = New System.Drawing.Size(150, 60)
        Me.iCon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iCon1.TabIndex = 15
        Me.iCon1.TabStop = False
        '
        'iz1b
        '
        Me.iz1b.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz1b.BackColor = System.Drawing.Color.Transparent
        Me.iz1b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz1b.Image = CType(resources.GetObject("iz1b.Image"), System.Drawing.Image)
        Me.iz1b.Location = New System.Drawing.Point(579, 39)
        Me.iz1b.Name = "iz1b"
        Me.iz1b.Size = New System.Drawing.Size(20, 20)
        Me.iz1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz1b.TabIndex = 6
        Me.iz1b.TabStop = False
        '
        'iz2b
        '
        Me.iz2b.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz2b.BackColor = System.Drawing.Color.Transparent
        Me.iz2b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz2b.Image = CType(resources.GetObject("iz2b.Image"), System.Drawing.Image)
        Me.iz2b.Location = New System.Drawing.Point(599, 39)
        Me.iz2b.Name = "iz2b"
        Me.iz2b.Size = New System.Drawing.Size(20, 20)
        Me.iz2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz2b.TabIndex = 6
        Me.iz2b.TabStop = False
        '
        'iz1a
        '
        Me.iz1a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz1a.BackColor = System.Drawing.Color.Transparent
        Me.iz1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz1a.Image = CType(resources.GetObject("iz1a.Image"), System.Drawing.Image)
        Me.iz1a.Location = New System.Drawing.Point(579, 13)
        Me.iz1a.Name = "iz1a"
        Me.iz1a.Size = New System.Drawing.Size(20, 20)
        Me.iz1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz1a.TabIndex = 6
        Me.iz1a.TabStop = False
        '
        'iz2a
        '
        Me.iz2a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz2a.BackColor = System.Drawing.Color.Transparent
        Me.iz2a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz2a.Image = CType(resources.GetObject("iz2a.Image"), System.Drawing.Image)
        Me.iz2a.Location = New System.Drawing.Point(599, 13)
        Me.iz2a.Name = "iz2a"
        Me.iz2a.Size = New System.Drawing.Size(20, 20)
        Me.iz2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz2a.TabIndex = 6
        Me.iz2a.TabStop = False
        '
        'iz3b
        '
        Me.iz3b.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz3b.BackColor = System.Drawing.Color.Transparent
        Me.iz3b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz3b.Image = CType(resources.GetObject("iz3b.Image"), System.Drawing.Image)
        Me.iz3b.Location = New System.Drawing.Point(619, 39)
        Me.iz3b.Name = "iz3b"
        Me.iz3b.Size = New System.Drawing.Size(20, 20)
        Me.iz3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz3b.TabIndex = 6
        Me.iz3b.TabStop = False
        '
        'iLic0
        '
        Me.iLic0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iLic0.Image = CType(resources.GetObject("iLic0.Image"), System.Drawing.Image)
        Me.iLic0.Location = New System.Drawing.Point(366, 105)
        Me.iLic0.Name = "iLic0"
        Me.iLic0.Size = New System.Drawing.Size(150, 60)
        Me.iLic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iLic0.TabIndex = 15
        Me.iLic0.TabStop = False
        '
        'iCon0
        '
        Me.iCon0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iCon0.Image = CType(resources.GetObject("iCon0.Image"), System.Drawing.Image)
        Me.iCon0.Location = New System.Drawing.Point(210, 105)
        Me.iCon0.Name = "iCon0"
        Me.iCon0.Size = New System.Drawing.Size(150, 60)
        Me.iCon0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iCon0.TabIndex = 15
        Me.iCon0.TabStop = False
        '
        'iz3a
        '
        Me.iz3a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz3a.BackColor = System.Drawing.Color.Transparent
        Me.iz3a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz3a.Image = CType(resources.GetObject("iz3a.Image"), System.Drawing.Image)
        Me.iz3a.Location = New System.Drawing.Point(619, 13)
        Me.iz3a.Name = "iz3a"
        Me.iz3a.Size = New System.Drawing.Size(20, 20)
        Me.iz3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz3a.TabIndex = 6
        Me.iz3a.TabStop = False
        '
        'iz4b
        '
        Me.iz4b.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz4b.BackColor = System.Drawing.Color.Transparent
        Me.iz4b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz4b.Image = CType(resources.GetObject("iz4b.Image"), System.Drawing.Image)
        Me.iz4b.Location = New System.Drawing.Point(639, 39)
        Me.iz4b.Name = "iz4b"
        Me.iz4b.Size = New System.Drawing.Size(20, 20)
        Me.iz4b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz4b.TabIndex = 6
        Me.iz4b.TabStop = False
        '
        'iPrograma2
        '
        Me.iPrograma2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iPrograma2.Image = CType(resources.GetObject("iPrograma2.Image"), System.Drawing.Image)
        Me.iPrograma2.Location = New System.Drawing.Point(14, 213)
        Me.iPrograma2.Name = "iPrograma2"
        Me.iPrograma2.Size = New System.Drawing.Size(190, 30)
        Me.iPrograma2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPrograma2.TabIndex = 13
        Me.iPrograma2.TabStop = False
        '
        'iz4a
        '
        Me.iz4a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz4a.BackColor = System.Drawing.Color.Transparent
        Me.iz4a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz4a.Image = CType(resources.GetObject("iz4a.Image"), System.Drawing.Image)
        Me.iz4a.Location = New System.Drawing.Point(639, 13)
        Me.iz4a.Name = "iz4a"
        Me.iz4a.Size = New System.Drawing.Size(20, 20)
        Me.iz4a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz4a.TabIndex = 6
        Me.iz4a.TabStop = False
        '
        'iz5b
        '
        Me.iz5b.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz5b.BackColor = System.Drawing.Color.Transparent
        Me.iz5b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz5b.Image = CType(resources.GetObject("iz5b.Image"), System.Drawing.Image)
        Me.iz5b.Location = New System.Drawing.Point(659, 39)
        Me.iz5b.Name = "iz5b"
        Me.iz5b.Size = New System.Drawing.Size(20, 20)
        Me.iz5b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz5b.TabIndex = 6
        Me.iz5b.TabStop = False
        '
        'iPrograma1
        '
        Me.iPrograma1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iPrograma1.Image = CType(resources.GetObject("iPrograma1.Image"), System.Drawing.Image)
        Me.iPrograma1.Location = New System.Drawing.Point(14, 141)
        Me.iPrograma1.Name = "iPrograma1"
        Me.iPrograma1.Size = New System.Drawing.Size(190, 30)
        Me.iPrograma1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPrograma1.TabIndex = 13
        Me.iPrograma1.TabStop = False
        '
        'iz5a
        '
        Me.iz5a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz5a.BackColor = System.Drawing.Color.Transparent
        Me.iz5a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz5a.Image = CType(resources.GetObject("iz5a.Image"), System.Drawing.Image)
        Me.iz5a.Location = New System.Drawing.Point(659, 13)
        Me.iz5a.Name = "iz5a"
        Me.iz5a.Size = New System.Drawing.Size(20, 20)
        Me.iz5a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz5a.TabIndex = 6
        Me.iz5a.TabStop = False
        '
        'iz6b
        '
        Me.iz6b.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz6b.BackColor = System.Drawing.Color.Transparent
        Me.iz6b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz6b.Image = CType(resources.GetObject("iz6b.Image"), System.Drawing.Image)
        Me.iz6b.Location = New System.Drawing.Point(679, 39)
        Me.iz6b.Name = "iz6b"
        Me.iz6b.Size = New System.Drawing.Size(20, 20)
        Me.iz6b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz6b.TabIndex = 6
        Me.iz6b.TabStop = False
        '
        'isombra
        '
        Me.isombra.BackColor = System.Drawing.Color.Transparent
        Me.isombra.BackgroundImage = CType(resources.GetObject("isombra.BackgroundImage"), System.Drawing.Image)
        Me.isombra.Location = New System.Drawing.Point(219, 55)
        Me.isombra.Name = "isombra"
        Me.isombra.Size = New System.Drawing.Size(44, 19)
        Me.isombra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.isombra.TabIndex = 5
        Me.isombra.TabStop = False
        '
        'iz6a
        '
        Me.iz6a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iz6a.BackColor = System.Drawing.Color.Transparent
        Me.iz6a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iz6a.Image = CType(resources.GetObject("iz6a.Image"), System.Drawing.Image)
        Me.iz6a.Location = New System.Drawing.Point(679, 13)
        Me.iz6a.Name = "iz6a"
        Me.iz6a.Size = New System.Drawing.Size(20, 20)
        Me.iz6a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iz6a.TabIndex = 6
        Me.iz6a.TabStop = False
        '
        'iJuego2
        '
        Me.iJuego2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iJuego2.Image = CType(resources.GetObject("iJuego2.Image"), System.Drawing.Image)
        Me.iJuego2.Location = New System.Drawing.Point(14, 177)
        Me.iJuego2.Name = "iJuego2"
        Me.iJuego2.Size = New System.Drawing.Size(190, 30)
        Me.iJuego2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iJuego2.TabIndex = 12
        Me.iJuego2.TabStop = False
        '
        'iJuego1
        '
        Me.iJuego1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iJuego1.Image = CType(resources.GetObject("iJuego1.Image"), System.Drawing.Image)
        Me.iJuego1.Location = New System.Drawing.Point(14, 105)
        Me.iJuego1.Name = "iJuego1"
        Me.iJuego1.Size = New System.Drawing.Size(190, 30)
        Me.iJuego1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iJuego1.TabIndex = 12
        Me.iJuego1.TabStop = False
        '
        'iMoradoClaro
        '
        Me.iMoradoClaro.BackColor = System.Drawing.Color.Transparent
        Me.iMoradoClaro.BackgroundImage = CType(resources.GetObject("iMoradoClaro.BackgroundImage"), System.Drawing.Image)
        Me.iMoradoClaro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.iMoradoClaro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iMoradoClaro.Location = New System.Drawing.Point(103, 55)
        Me.iMoradoClaro.Name = "iMoradoClaro"
        Me.iMoradoClaro.Size = New System.Drawing.Size(83, 25)
        Me.iMoradoClaro.TabIndex = 4
        '
        'iMoradoOsc
        '
        Me.iMoradoOsc.BackColor = System.Drawing.Color.Transparent
        Me.iMoradoOsc.BackgroundImage = CType(resources.GetObject("iMoradoOsc.BackgroundImage"), System.Drawing.Image)
        Me.iMoradoOsc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.iMoradoOsc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iMoradoOsc.Location = New System.Drawing.Point(14, 55)
        Me.iMoradoOsc.Name = "iMoradoOsc"
        Me.iMoradoOsc.Size = New System.Drawing.Size(83, 25)
        Me.iMoradoOsc.TabIndex = 4
        '
        'imin0
        '
        Me.imin0.BackColor = System.Drawing.Color.Transparent
        Me.imin0.BackgroundImage = CType(resources.GetObject("imin0.BackgroundImage"), System.Drawing.Image)
        Me.imin0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imin0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imin0.Location = New System.Drawing.Point(14, 13)
        Me.imin0.Name = "imin0"
        Me.imin0.Size = New System.Drawing.Size(30, 36)
        Me.imin0.TabIndex = 2
        '
        'imin1
        '
        Me.imin1.BackColor = System.Drawing.Color.Transparent
        Me.imin1.BackgroundImage = CType(resources.GetObject("imin1.BackgroundImage"), System.Drawing.Image)
        Me.imin1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imin1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imin1.Location = New System.Drawing.Point(150, 13)
        Me.imin1.Name = "imin1"
        Me.imin1.Size = New System.Drawing.Size(30, 36)
        Me.imin1.TabIndex = 2
        '
        'imax0
        '
        Me.imax0.BackColor = System.Drawing.Color.Transparent
        Me.imax0.BackgroundImage = CType(resources.GetObject("imax0.BackgroundImage"), System.Drawing.Image)
        Me.imax0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imax0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imax0.Location = New System.Drawing.Point(44, 13)
        Me.imax0.Name = "imax0"
        Me.imax0.Size = New System.Drawing.Size(30, 36)
        Me.imax0.TabIndex = 2
        '
        'imax1
        '
        Me.imax1.BackColor = System.Drawing.Color.Transparent
        Me.imax1.BackgroundImage = CType(resources.GetObject("imax1.BackgroundImage"), System.Drawing.Image)
        Me.imax1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imax1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imax1.Location = New System.Drawing.Point(180, 13)
        Me.imax1.Name = "imax1"
        Me.imax1.Size = New System.Drawing.Size(30, 36)
        Me.imax1.TabIndex = 2
        '
        'icls0
        '
        Me.icls0.BackColor = System.Drawing.Color.Transparent
        Me.icls0.BackgroundImage = CType(resources.GetObject("icls0.BackgroundImage"), System.Drawing.Image)
        Me.icls0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.icls0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.icls0.Location = New System.Drawing.Point(74, 13)
        Me.icls0.Name = "icls0"
        Me.icls0.Size = New System.Drawing.Size(53, 36)
        Me.icls0.TabIndex = 2
        '
        'icls1
        '
        Me.icls1.BackColor = System.Drawing.Color.Transparent
        Me.icls1.BackgroundImage = CType(resources.GetObject("icls1.BackgroundImage"), System.Drawing.Image)
        Me.icls1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.icls1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.icls1.Location = New System.Drawing.Point(210, 13)
        Me.icls1.Name = "icls1"
        Me.icls1.Size = New System.Drawing.Size(53, 36)
        Me.icls1.TabIndex = 2
        '
        'miniLogo
        '
        Me.miniLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.miniLogo.Image = CType(resources.GetObject("miniLogo.Image"), System.Drawing.Image)
        Me.miniLogo.Location = New System.Drawing.Point(12, 8)
        Me.miniLogo.Name = "miniLogo"
        Me.miniLogo.Size = New System.Drawing.Size(20, 20)
        Me.miniLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.miniLogo.TabIndex = 7
        Me.miniLogo.TabStop = False
        '
        'tituloPrograma
        '
        Me.tituloPrograma.AutoSize = True
        Me.tituloPrograma.BackColor = System.Drawing.Color.Transparent
        Me.tituloPrograma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tituloPrograma.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tituloPrograma.ForeColor = System.Drawing.Color.Silver
        Me.tituloPrograma.Location = New System.Drawing.Point(36, 7)
        Me.tituloPrograma.Name = "tituloPrograma"
        Me.tituloPrograma.Size = New System.Drawing.Size(100, 23)
        Me.tituloPrograma.TabIndex = 10
        Me.tituloPrograma.Text = "Prometeo"
        '
        'btnMin
        '
        Me.btnMin.BackColor = System.Drawing.Color.Transparent
        Me.btnMin.BackgroundImage = CType(resources.GetObject("btnMin.BackgroundImage"), System.Drawing.Image)
        Me.btnMin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMin.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMin.Location = New System.Drawing.Point(913, 0)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(30, 36)
        Me.btnMin.TabIndex = 3
        '
        'btnMax
        '
        Me.btnMax.BackColor = System.Drawing.Color.Transparent
        Me.btnMax.BackgroundImage = CType(resources.GetObject("btnMax.BackgroundImage"), System.Drawing.Image)
        Me.btnMax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMax.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMax.Location = New System.Drawing.Point(943, 0)
        Me.btnMax.Name = "btnMax"
        Me.btnMax.Size = New System.Drawing.Size(28, 36)
        Me.btnMax.TabIndex = 2
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(971, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'pmain
        '
        Me.pmain.BackColor = System.Drawing.Color.Transparent
        Me.pmain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pmain.Controls.Add(Me.panelCarga)
        Me.pmain.Controls.Add(Me.pVisorLista)
        Me.pmain.Controls.Add(Me.VisorParrilla)
        Me.pmain.Controls.Add(Me.pborderight)
        Me.pmain.Controls.Add(Me.pbordeleft)
        Me.pmain.Controls.Add(Me.pbordetop)
        Me.pmain.Controls.Add(Me.pMarquesina)
        Me.pmain.Controls.Add(Me.pbordedown)
        Me.pmain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmain.Location = New System.Drawing.Point(0, 80)
        Me.pmain.Name = "pmain"
        Me.pmain.Size = New System.Drawing.Size(1024, 646)
        Me.pmain.TabIndex = 2
        '
        'panelCarga
        '
        Me.panelCarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.panelCarga.BackgroundImage = CType(resources.GetObject("panelCarga.BackgroundImage"), System.Drawing.Image)
        Me.panelCarga.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panelCarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelCarga.Controls.Add(Me.textoCarga)
        Me.panelCarga.Location = New System.Drawing.Point(416, 111)
        Me.panelCarga.Name = "panelCarga"
        Me.panelCarga.Size = New System.Drawing.Size(581, 164)
        Me.panelCarga.TabIndex = 9
        Me.panelCarga.Visible = False
        '
        'textoCarga
        '
        Me.textoCarga.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textoCarga.BackColor = System.Drawing.Color.Transparent
        Me.textoCarga.Font = New System.Drawing.Font("Verdana", 21.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textoCarga.ForeColor = System.Drawing.Color.Silver
        Me.textoCarga.Location = New System.Drawing.Point(0, 0)
        Me.textoCarga.Name = "textoCarga"
        Me.textoCarga.Size = New System.Drawing.Size(579, 162)
        Me.textoCarga.TabIndex = 1
        Me.textoCarga.Text = "Cargando elemento 0 de 0"
        Me.textoCarga.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pVisorLista
        '
        Me.pVisorLista.AutoScroll = True
        Me.pVisorLista.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.pVisorLista.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pVisorLista.Controls.Add(Me.VisorLista)
        Me.pVisorLista.Controls.Add(Me.p4)
        Me.pVisorLista.Controls.Add(Me.p3)
        Me.pVisorLista.Controls.Add(Me.p2)
        Me.pVisorLista.Controls.Add(Me.p1)
        Me.pVisorLista.Location = New System.Drawing.Point(54, 92)
        Me.pVisorLista.Name = "pVisorLista"
        Me.pVisorLista.Size = New System.Drawing.Size(310, 277)
        Me.pVisorLista.TabIndex = 11
        Me.pVisorLista.Visible = False
        '
        'VisorLista
        '
        Me.VisorLista.AutoScroll = True
        Me.VisorLista.BackColor = System.Drawing.Color.Transparent
        Me.VisorLista.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.VisorLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VisorLista.Location = New System.Drawing.Point(10, 14)
        Me.VisorLista.Name = "VisorLista"
        Me.VisorLista.Size = New System.Drawing.Size(288, 247)
        Me.VisorLista.TabIndex = 20
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(298, 14)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(10, 247)
        Me.p4.TabIndex = 19
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 14)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(10, 247)
        Me.p3.TabIndex = 17
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(0, 261)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(308, 14)
        Me.p2.TabIndex = 18
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(308, 14)
        Me.p1.TabIndex = 16
        '
        'VisorParrilla
        '
        Me.VisorParrilla.AutoScroll = True
        Me.VisorParrilla.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.VisorParrilla.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.VisorParrilla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.VisorParrilla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VisorParrilla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VisorParrilla.Location = New System.Drawing.Point(12, 46)
        Me.VisorParrilla.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.VisorParrilla.Name = "VisorParrilla"
        Me.VisorParrilla.Size = New System.Drawing.Size(1000, 480)
        Me.VisorParrilla.TabIndex = 13
        '
        'pborderight
        '
        Me.pborderight.BackColor = System.Drawing.Color.Transparent
        Me.pborderight.BackgroundImage = CType(resources.GetObject("pborderight.BackgroundImage"), System.Drawing.Image)
        Me.pborderight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pborderight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pborderight.Location = New System.Drawing.Point(1012, 46)
        Me.pborderight.Name = "pborderight"
        Me.pborderight.Size = New System.Drawing.Size(12, 480)
        Me.pborderight.TabIndex = 6
        '
        'pbordeleft
        '
        Me.pbordeleft.BackColor = System.Drawing.Color.Transparent
        Me.pbordeleft.BackgroundImage = CType(resources.GetObject("pbordeleft.BackgroundImage"), System.Drawing.Image)
        Me.pbordeleft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbordeleft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pbordeleft.Location = New System.Drawing.Point(0, 46)
        Me.pbordeleft.Name = "pbordeleft"
        Me.pbordeleft.Size = New System.Drawing.Size(12, 480)
        Me.pbordeleft.TabIndex = 5
        '
        'pbordetop
        '
        Me.pbordetop.BackColor = System.Drawing.Color.Transparent
        Me.pbordetop.BackgroundImage = CType(resources.GetObject("pbordetop.BackgroundImage"), System.Drawing.Image)
        Me.pbordetop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbordetop.Controls.Add(Me.pbuscador)
        Me.pbordetop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pbordetop.Location = New System.Drawing.Point(0, 0)
        Me.pbordetop.MinimumSize = New System.Drawing.Size(1024, 10)
        Me.pbordetop.Name = "pbordetop"
        Me.pbordetop.Size = New System.Drawing.Size(1024, 46)
        Me.pbordetop.TabIndex = 4
        '
        'pbuscador
        '
        Me.pbuscador.BackgroundImage = CType(resources.GetObject("pbuscador.BackgroundImage"), System.Drawing.Image)
        Me.pbuscador.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbuscador.Controls.Add(Me.MostrarTodo)
        Me.pbuscador.Controls.Add(Me.lista_generos1)
        Me.pbuscador.Controls.Add(Me.busqueda)
        Me.pbuscador.Controls.Add(Me.Label2)
        Me.pbuscador.Controls.Add(Me.Label1)
        Me.pbuscador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbuscador.Location = New System.Drawing.Point(0, 0)
        Me.pbuscador.Name = "pbuscador"
        Me.pbuscador.Size = New System.Drawing.Size(1024, 46)
        Me.pbuscador.TabIndex = 0
        '
        'MostrarTodo
        '
        Me.MostrarTodo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MostrarTodo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MostrarTodo.ForeColor = System.Drawing.Color.Black
        Me.MostrarTodo.Location = New System.Drawing.Point(947, 8)
        Me.MostrarTodo.Name = "MostrarTodo"
        Me.MostrarTodo.Size = New System.Drawing.Size(65, 30)
        Me.MostrarTodo.TabIndex = 30
        Me.MostrarTodo.Text = "Todos"
        Me.MostrarTodo.UseVisualStyleBackColor = True
        '
        'lista_generos1
        '
        Me.lista_generos1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lista_generos1.BackColor = System.Drawing.Color.Silver
        Me.lista_generos1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lista_generos1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lista_generos1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lista_generos1.ForeColor = System.Drawing.Color.Black
        Me.lista_generos1.FormattingEnabled = True
        Me.lista_generos1.Location = New System.Drawing.Point(647, 10)
        Me.lista_generos1.Name = "lista_generos1"
        Me.lista_generos1.Size = New System.Drawing.Size(296, 26)
        Me.lista_generos1.TabIndex = 29
        '
        'busqueda
        '
        Me.busqueda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.busqueda.BackColor = System.Drawing.Color.Silver
        Me.busqueda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.busqueda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.busqueda.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.busqueda.ForeColor = System.Drawing.Color.Black
        Me.busqueda.FormattingEnabled = True
        Me.busqueda.Location = New System.Drawing.Point(86, 10)
        Me.busqueda.Name = "busqueda"
        Me.busqueda.Size = New System.Drawing.Size(467, 26)
        Me.busqueda.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(559, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Géneros:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Títulos:"
        '
        'pMarquesina
        '
        Me.pMarquesina.BackColor = System.Drawing.Color.Transparent
        Me.pMarquesina.BackgroundImage = CType(resources.GetObject("pMarquesina.BackgroundImage"), System.Drawing.Image)
        Me.pMarquesina.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pMarquesina.Controls.Add(Me.marquesina)
        Me.pMarquesina.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pMarquesina.Location = New System.Drawing.Point(0, 526)
        Me.pMarquesina.Name = "pMarquesina"
        Me.pMarquesina.Size = New System.Drawing.Size(1024, 35)
        Me.pMarquesina.TabIndex = 12
        '
        'marquesina
        '
        Me.marquesina.BackColor = System.Drawing.Color.Transparent
        Me.marquesina.Cursor = System.Windows.Forms.Cursors.Hand
        Me.marquesina.Dock = System.Windows.Forms.DockStyle.Fill
        Me.marquesina.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marquesina.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.marquesina.Location = New System.Drawing.Point(0, 0)
        Me.marquesina.Name = "marquesina"
        Me.marquesina.Size = New System.Drawing.Size(1024, 35)
        Me.marquesina.TabIndex = 11
        Me.marquesina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.marquesina.UseMnemonic = False
        '
        'pbordedown
        '
        Me.pbordedown.BackColor = System.Drawing.Color.Transparent
        Me.pbordedown.BackgroundImage = CType(resources.GetObject("pbordedown.BackgroundImage"), System.Drawing.Image)
        Me.pbordedown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbordedown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbordedown.Controls.Add(Me.estadoRed)
        Me.pbordedown.Controls.Add(Me.BTN_ADD_P2)
        Me.pbordedown.Controls.Add(Me.BTN_ADD_J2)
        Me.pbordedown.Controls.Add(Me.estadoLic)
        Me.pbordedown.Controls.Add(Me.estado)
        Me.pbordedown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbordedown.Location = New System.Drawing.Point(0, 561)
        Me.pbordedown.Name = "pbordedown"
        Me.pbordedown.Size = New System.Drawing.Size(1024, 85)
        Me.pbordedown.TabIndex = 7
        '
        'estadoRed
        '
        Me.estadoRed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.estadoRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.estadoRed.Image = CType(resources.GetObject("estadoRed.Image"), System.Drawing.Image)
        Me.estadoRed.Location = New System.Drawing.Point(860, 6)
        Me.estadoRed.Name = "estadoRed"
        Me.estadoRed.Size = New System.Drawing.Size(150, 60)
        Me.estadoRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.estadoRed.TabIndex = 14
        Me.estadoRed.TabStop = False
        '
        'BTN_ADD_P2
        '
        Me.BTN_ADD_P2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_P2.Image = CType(resources.GetObject("BTN_ADD_P2.Image"), System.Drawing.Image)
        Me.BTN_ADD_P2.Location = New System.Drawing.Point(150, 11)
        Me.BTN_ADD_P2.Name = "BTN_ADD_P2"
        Me.BTN_ADD_P2.Size = New System.Drawing.Size(190, 30)
        Me.BTN_ADD_P2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BTN_ADD_P2.TabIndex = 13
        Me.BTN_ADD_P2.TabStop = False
        '
        'BTN_ADD_J2
        '
        Me.BTN_ADD_J2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_J2.Image = CType(resources.GetObject("BTN_ADD_J2.Image"), System.Drawing.Image)
        Me.BTN_ADD_J2.Location = New System.Drawing.Point(12, 11)
        Me.BTN_ADD_J2.Name = "BTN_ADD_J2"
        Me.BTN_ADD_J2.Size = New System.Drawing.Size(190, 30)
        Me.BTN_ADD_J2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BTN_ADD_J2.TabIndex = 12
        Me.BTN_ADD_J2.TabStop = False
        '
        'estadoLic
        '
        Me.estadoLic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.estadoLic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.estadoLic.Image = CType(resources.GetObject("estadoLic.Image"), System.Drawing.Image)
        Me.estadoLic.Location = New System.Drawing.Point(714, 6)
        Me.estadoLic.Name = "estadoLic"
        Me.estadoLic.Size = New System.Drawing.Size(150, 60)
        Me.estadoLic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.estadoLic.TabIndex = 15
        Me.estadoLic.TabStop = False
        '
        'estado
        '
        Me.estado.BackColor = System.Drawing.Color.Transparent
        Me.estado.Location = New System.Drawing.Point(0, 61)
        Me.estado.Name = "estado"
        Me.estado.Size = New System.Drawing.Size(1022, 22)
        Me.estado.TabIndex = 17
        '
        'tcontrol
        '
        '
        'tip
        '
        Me.tip.ForeColor = System.Drawing.Color.Black
        Me.tip.ShowAlways = True
        Me.tip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tip.ToolTipTitle = "Ayuda adicional"
        '
        'nicon
        '
        Me.nicon.Icon = CType(resources.GetObject("nicon.Icon"), System.Drawing.Icon)
        Me.nicon.Text = "Prometeo"
        '
        'tmarquesina
        '
        Me.tmarquesina.Interval = 1000
        '
        'tfocus
        '
        '
        'tmonitorizacion
        '
        Me.tmonitorizacion.Interval = 1000
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem2.Text = "Acerca de.."
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem6.Text = "Buscar actualizaciones.."
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem7.Text = "Noticias y novedades.."
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem8.Text = "Últimas imágenes añadidas.."
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem9.Text = "Registrar.."
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem10.Text = "Web Oficial"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem11.Text = "Licencia de uso.."
        '
        'tPanelesExternos
        '
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem3.Text = "Acerca de.."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem5.Text = "Buscar actualizaciones.."
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem13.Text = "Noticias y novedades.."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem14.Text = "Últimas imágenes añadidas.."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem15.Text = "Registrar.."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem16.Text = "Web Oficial"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(258, 6)
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(261, 24)
        Me.ToolStripMenuItem17.Text = "Licencia de uso.."
        '
        'main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 726)
        Me.Controls.Add(Me.pmain)
        Me.Controls.Add(Me.ptop)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1024, 726)
        Me.Name = "main"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo - Administrador de Juegos"
        Me.ptop.ResumeLayout(False)
        Me.pmenu0.ResumeLayout(False)
        Me.pmenu2.ResumeLayout(False)
        Me.pmenu2.PerformLayout()
        CType(Me.verParrilla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verGames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verStats, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verLista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        Me.phide.PerformLayout()
        CType(Me.iPreviewND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.istats1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.igrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.istats0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iJ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.igrid0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iP0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iJ0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ilist1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ilist0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iLic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iCon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz3b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iLic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iCon0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz4b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPrograma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz4a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz5b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPrograma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz5a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz6b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.isombra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iz6a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iJuego2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iJuego1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pmain.ResumeLayout(False)
        Me.panelCarga.ResumeLayout(False)
        Me.pVisorLista.ResumeLayout(False)
        Me.pbordetop.ResumeLayout(False)
        Me.pbuscador.ResumeLayout(False)
        Me.pbuscador.PerformLayout()
        Me.pMarquesina.ResumeLayout(False)
        Me.pbordedown.ResumeLayout(False)
        Me.pbordedown.PerformLayout()
        CType(Me.estadoRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BTN_ADD_P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BTN_ADD_J2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.estadoLic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
