<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class estadisticas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(estadisticas))
		Me.p4 = New System.Windows.Forms.Panel()
		Me.p1 = New System.Windows.Forms.Panel()
		Me.OPC_ShowElems = New System.Windows.Forms.CheckBox()
		Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.OPC_showOpcs = New System.Windows.Forms.CheckBox()
		Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
		Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
		Me.p3 = New System.Windows.Forms.Panel()
		Me.pmenu1 = New System.Windows.Forms.Panel()
		Me.btnMax = New System.Windows.Forms.Panel()
		Me.phide = New System.Windows.Forms.Panel()
		Me.imin0 = New System.Windows.Forms.Panel()
		Me.imin1 = New System.Windows.Forms.Panel()
		Me.imax0 = New System.Windows.Forms.Panel()
		Me.imax1 = New System.Windows.Forms.Panel()
		Me.icls0 = New System.Windows.Forms.Panel()
		Me.icls1 = New System.Windows.Forms.Panel()
		Me.titulo = New System.Windows.Forms.Label()
		Me.btnClose = New System.Windows.Forms.Panel()
		Me.popciones2 = New System.Windows.Forms.Panel()
		Me.PictureBox2 = New System.Windows.Forms.PictureBox()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.iPaso4 = New System.Windows.Forms.PictureBox()
		Me.iPaso3 = New System.Windows.Forms.PictureBox()
		Me.iPaso2 = New System.Windows.Forms.PictureBox()
		Me.iPaso1 = New System.Windows.Forms.PictureBox()
		Me.opcINCREMENTO = New System.Windows.Forms.CheckBox()
		Me.btnSaveGraphic = New System.Windows.Forms.Button()
		Me.label10 = New System.Windows.Forms.Label()
		Me.opcSHOWTOOLSTIPS = New System.Windows.Forms.CheckBox()
		Me.opcTEXTO = New System.Windows.Forms.ComboBox()
		Me.opcSHOWBORDERS = New System.Windows.Forms.CheckBox()
		Me.label8 = New System.Windows.Forms.Label()
		Me.label12 = New System.Windows.Forms.Label()
		Me.opcSUPERFICIEfoc = New System.Windows.Forms.TrackBar()
		Me.opcBORDESfoc = New System.Windows.Forms.TrackBar()
		Me.opcTRANSfoc = New System.Windows.Forms.TrackBar()
		Me.label7 = New System.Windows.Forms.Label()
		Me.label11 = New System.Windows.Forms.Label()
		Me.label9 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.opcTRANS = New System.Windows.Forms.TrackBar()
		Me.opcSUPERFICIE = New System.Windows.Forms.TrackBar()
		Me.opcBORDES = New System.Windows.Forms.TrackBar()
		Me.MAX_REGIONS = New System.Windows.Forms.ComboBox()
		Me.TIPOGRAFICO = New System.Windows.Forms.ComboBox()
		Me.OFFSET = New System.Windows.Forms.ComboBox()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.opcRADIOAUTO = New System.Windows.Forms.CheckBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.opcRAD = New System.Windows.Forms.TrackBar()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.btnDev1 = New System.Windows.Forms.Button()
		Me.velocidadROT = New System.Windows.Forms.TrackBar()
		Me.opcSOLOrot = New System.Windows.Forms.CheckBox()
		Me.label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.opcGRO = New System.Windows.Forms.TrackBar()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.opcROT = New System.Windows.Forms.TrackBar()
		Me.opcINC = New System.Windows.Forms.TrackBar()
		Me.popciones1 = New System.Windows.Forms.Panel()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.Button9 = New System.Windows.Forms.Button()
		Me.Button10 = New System.Windows.Forms.Button()
		Me.Button11 = New System.Windows.Forms.Button()
		Me.Button12 = New System.Windows.Forms.Button()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.Button8 = New System.Windows.Forms.Button()
		Me.Button5 = New System.Windows.Forms.Button()
		Me.Button7 = New System.Windows.Forms.Button()
		Me.Button4 = New System.Windows.Forms.Button()
		Me.Button6 = New System.Windows.Forms.Button()
		Me.Button3 = New System.Windows.Forms.Button()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.barra = New System.Windows.Forms.ProgressBar()
		Me.pcarga = New System.Windows.Forms.Panel()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.PIECHART = New PhoenixGraphics.Windows.Forms.PieChart()
		Me.plateral = New System.Windows.Forms.Panel()
		Me.ppiechart = New System.Windows.Forms.Panel()
		Me.p1.SuspendLayout
		Me.pmenu1.SuspendLayout
		Me.phide.SuspendLayout
		Me.popciones2.SuspendLayout
		CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.iPaso4,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.iPaso3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.iPaso2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.iPaso1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcSUPERFICIEfoc,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcBORDESfoc,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcTRANSfoc,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcTRANS,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcSUPERFICIE,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcBORDES,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcRAD,System.ComponentModel.ISupportInitialize).BeginInit
		Me.Panel1.SuspendLayout
		CType(Me.velocidadROT,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcGRO,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcROT,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.opcINC,System.ComponentModel.ISupportInitialize).BeginInit
		Me.popciones1.SuspendLayout
		Me.pcarga.SuspendLayout
		Me.ppiechart.SuspendLayout
		Me.SuspendLayout
		'
		'p4
		'
		Me.p4.BackColor = System.Drawing.Color.Transparent
		Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"),System.Drawing.Image)
		Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.p4.Dock = System.Windows.Forms.DockStyle.Right
		Me.p4.Location = New System.Drawing.Point(1010, 72)
		Me.p4.Name = "p4"
		Me.p4.Size = New System.Drawing.Size(14, 660)
		Me.p4.TabIndex = 40
		'
		'p1
		'
		Me.p1.BackColor = System.Drawing.Color.Transparent
		Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"),System.Drawing.Image)
		Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.p1.Controls.Add(Me.OPC_ShowElems)
		Me.p1.Controls.Add(Me.LinkLabel5)
		Me.p1.Controls.Add(Me.Label22)
		Me.p1.Controls.Add(Me.Label18)
		Me.p1.Controls.Add(Me.Label17)
		Me.p1.Controls.Add(Me.OPC_showOpcs)
		Me.p1.Controls.Add(Me.LinkLabel2)
		Me.p1.Controls.Add(Me.LinkLabel1)
		Me.p1.Dock = System.Windows.Forms.DockStyle.Top
		Me.p1.Location = New System.Drawing.Point(0, 36)
		Me.p1.Name = "p1"
		Me.p1.Size = New System.Drawing.Size(1024, 36)
		Me.p1.TabIndex = 39
		'
		'OPC_ShowElems
		'
		Me.OPC_ShowElems.AutoSize = true
		Me.OPC_ShowElems.BackColor = System.Drawing.Color.Transparent
		Me.OPC_ShowElems.Checked = true
		Me.OPC_ShowElems.CheckState = System.Windows.Forms.CheckState.Checked
		Me.OPC_ShowElems.Cursor = System.Windows.Forms.Cursors.Hand
		Me.OPC_ShowElems.ForeColor = System.Drawing.Color.White
		Me.OPC_ShowElems.Location = New System.Drawing.Point(24, 6)
		Me.OPC_ShowElems.Name = "OPC_ShowElems"
		Me.OPC_ShowElems.Size = New System.Drawing.Size(120, 22)
		Me.OPC_ShowElems.TabIndex = 78
		Me.OPC_ShowElems.TabStop = false
		Me.OPC_ShowElems.Text = "Mostrar lista"
		Me.OPC_ShowElems.UseVisualStyleBackColor = false
		'
		'LinkLabel5
		'
		Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.Gold
		Me.LinkLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LinkLabel5.AutoSize = true
		Me.LinkLabel5.BackColor = System.Drawing.Color.Transparent
		Me.LinkLabel5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.LinkLabel5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LinkLabel5.ForeColor = System.Drawing.Color.White
		Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel5.LinkColor = System.Drawing.Color.White
		Me.LinkLabel5.Location = New System.Drawing.Point(665, 7)
		Me.LinkLabel5.Name = "LinkLabel5"
		Me.LinkLabel5.Size = New System.Drawing.Size(153, 18)
		Me.LinkLabel5.TabIndex = 75
		Me.LinkLabel5.TabStop = true
		Me.LinkLabel5.Text = "Colores por defecto"
		Me.LinkLabel5.VisitedLinkColor = System.Drawing.Color.White
		'
		'Label22
		'
		Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label22.AutoSize = true
		Me.Label22.BackColor = System.Drawing.Color.Transparent
		Me.Label22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label22.ForeColor = System.Drawing.Color.White
		Me.Label22.Location = New System.Drawing.Point(824, 8)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(16, 16)
		Me.Label22.TabIndex = 74
		Me.Label22.Text = "|"
		'
		'Label18
		'
		Me.Label18.AutoSize = true
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label18.ForeColor = System.Drawing.Color.White
		Me.Label18.Location = New System.Drawing.Point(150, 9)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(16, 16)
		Me.Label18.TabIndex = 76
		Me.Label18.Text = "|"
		Me.Label18.Visible = false
		'
		'Label17
		'
		Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label17.AutoSize = true
		Me.Label17.BackColor = System.Drawing.Color.Transparent
		Me.Label17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label17.ForeColor = System.Drawing.Color.White
		Me.Label17.Location = New System.Drawing.Point(643, 8)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(16, 16)
		Me.Label17.TabIndex = 76
		Me.Label17.Text = "|"
		'
		'OPC_showOpcs
		'
		Me.OPC_showOpcs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.OPC_showOpcs.AutoSize = true
		Me.OPC_showOpcs.BackColor = System.Drawing.Color.Transparent
		Me.OPC_showOpcs.Cursor = System.Windows.Forms.Cursors.Hand
		Me.OPC_showOpcs.ForeColor = System.Drawing.Color.White
		Me.OPC_showOpcs.Location = New System.Drawing.Point(847, 6)
		Me.OPC_showOpcs.Name = "OPC_showOpcs"
		Me.OPC_showOpcs.Size = New System.Drawing.Size(154, 22)
		Me.OPC_showOpcs.TabIndex = 65
		Me.OPC_showOpcs.TabStop = false
		Me.OPC_showOpcs.Text = "Mostrar opciones"
		Me.OPC_showOpcs.UseVisualStyleBackColor = false
		'
		'LinkLabel2
		'
		Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Gold
		Me.LinkLabel2.AutoSize = true
		Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
		Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.LinkLabel2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LinkLabel2.ForeColor = System.Drawing.Color.White
		Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel2.LinkColor = System.Drawing.Color.White
		Me.LinkLabel2.Location = New System.Drawing.Point(172, 8)
		Me.LinkLabel2.Name = "LinkLabel2"
		Me.LinkLabel2.Size = New System.Drawing.Size(143, 18)
		Me.LinkLabel2.TabIndex = 77
		Me.LinkLabel2.TabStop = true
		Me.LinkLabel2.Text = "Expandir/Contraer"
		Me.LinkLabel2.Visible = false
		Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.White
		'
		'LinkLabel1
		'
		Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Gold
		Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LinkLabel1.AutoSize = true
		Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
		Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LinkLabel1.ForeColor = System.Drawing.Color.White
		Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
		Me.LinkLabel1.LinkColor = System.Drawing.Color.White
		Me.LinkLabel1.Location = New System.Drawing.Point(498, 7)
		Me.LinkLabel1.Name = "LinkLabel1"
		Me.LinkLabel1.Size = New System.Drawing.Size(141, 18)
		Me.LinkLabel1.TabIndex = 77
		Me.LinkLabel1.TabStop = true
		Me.LinkLabel1.Text = "Colores aleatorios"
		Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.White
		'
		'p3
		'
		Me.p3.BackColor = System.Drawing.Color.Transparent
		Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"),System.Drawing.Image)
		Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.p3.Dock = System.Windows.Forms.DockStyle.Left
		Me.p3.Location = New System.Drawing.Point(0, 72)
		Me.p3.Name = "p3"
		Me.p3.Size = New System.Drawing.Size(14, 660)
		Me.p3.TabIndex = 38
		'
		'pmenu1
		'
		Me.pmenu1.BackgroundImage = CType(resources.GetObject("pmenu1.BackgroundImage"),System.Drawing.Image)
		Me.pmenu1.Controls.Add(Me.btnMax)
		Me.pmenu1.Controls.Add(Me.phide)
		Me.pmenu1.Controls.Add(Me.titulo)
		Me.pmenu1.Controls.Add(Me.btnClose)
		Me.pmenu1.Dock = System.Windows.Forms.DockStyle.Top
		Me.pmenu1.Location = New System.Drawing.Point(0, 0)
		Me.pmenu1.Name = "pmenu1"
		Me.pmenu1.Size = New System.Drawing.Size(1024, 36)
		Me.pmenu1.TabIndex = 37
		'
		'btnMax
		'
		Me.btnMax.BackColor = System.Drawing.Color.Transparent
		Me.btnMax.BackgroundImage = CType(resources.GetObject("btnMax.BackgroundImage"),System.Drawing.Image)
		Me.btnMax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnMax.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnMax.Dock = System.Windows.Forms.DockStyle.Right
		Me.btnMax.Location = New System.Drawing.Point(943, 0)
		Me.btnMax.Name = "btnMax"
		Me.btnMax.Size = New System.Drawing.Size(28, 36)
		Me.btnMax.TabIndex = 23
		'
		'phide
		'
		Me.phide.BackColor = System.Drawing.Color.Maroon
		Me.phide.Controls.Add(Me.imin0)
		Me.phide.Controls.Add(Me.imin1)
		Me.phide.Controls.Add(Me.imax0)
		Me.phide.Controls.Add(Me.imax1)
		Me.phide.Controls.Add(Me.icls0)
		Me.phide.Controls.Add(Me.icls1)
		Me.phide.Location = New System.Drawing.Point(356, 7)
		Me.phide.Name = "phide"
		Me.phide.Size = New System.Drawing.Size(143, 114)
		Me.phide.TabIndex = 22
		Me.phide.Visible = false
		'
		'imin0
		'
		Me.imin0.BackColor = System.Drawing.Color.Transparent
		Me.imin0.BackgroundImage = CType(resources.GetObject("imin0.BackgroundImage"),System.Drawing.Image)
		Me.imin0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.imin0.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imin0.Location = New System.Drawing.Point(17, 17)
		Me.imin0.Name = "imin0"
		Me.imin0.Size = New System.Drawing.Size(30, 36)
		Me.imin0.TabIndex = 6
		'
		'imin1
		'
		Me.imin1.BackColor = System.Drawing.Color.Transparent
		Me.imin1.BackgroundImage = CType(resources.GetObject("imin1.BackgroundImage"),System.Drawing.Image)
		Me.imin1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.imin1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imin1.Location = New System.Drawing.Point(17, 59)
		Me.imin1.Name = "imin1"
		Me.imin1.Size = New System.Drawing.Size(30, 36)
		Me.imin1.TabIndex = 7
		'
		'imax0
		'
		Me.imax0.BackColor = System.Drawing.Color.Transparent
		Me.imax0.BackgroundImage = CType(resources.GetObject("imax0.BackgroundImage"),System.Drawing.Image)
		Me.imax0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.imax0.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imax0.Location = New System.Drawing.Point(47, 17)
		Me.imax0.Name = "imax0"
		Me.imax0.Size = New System.Drawing.Size(30, 36)
		Me.imax0.TabIndex = 8
		'
		'imax1
		'
		Me.imax1.BackColor = System.Drawing.Color.Transparent
		Me.imax1.BackgroundImage = CType(resources.GetObject("imax1.BackgroundImage"),System.Drawing.Image)
		Me.imax1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.imax1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imax1.Location = New System.Drawing.Point(47, 59)
		Me.imax1.Name = "imax1"
		Me.imax1.Size = New System.Drawing.Size(30, 36)
		Me.imax1.TabIndex = 3
		'
		'icls0
		'
		Me.icls0.BackColor = System.Drawing.Color.Transparent
		Me.icls0.BackgroundImage = CType(resources.GetObject("icls0.BackgroundImage"),System.Drawing.Image)
		Me.icls0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.icls0.Cursor = System.Windows.Forms.Cursors.Hand
		Me.icls0.Location = New System.Drawing.Point(77, 17)
		Me.icls0.Name = "icls0"
		Me.icls0.Size = New System.Drawing.Size(53, 36)
		Me.icls0.TabIndex = 4
		'
		'icls1
		'
		Me.icls1.BackColor = System.Drawing.Color.Transparent
		Me.icls1.BackgroundImage = CType(resources.GetObject("icls1.BackgroundImage"),System.Drawing.Image)
		Me.icls1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.icls1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.icls1.Location = New System.Drawing.Point(77, 59)
		Me.icls1.Name = "icls1"
		Me.icls1.Size = New System.Drawing.Size(53, 36)
		Me.icls1.TabIndex = 5
		'
		'titulo
		'
		Me.titulo.AutoSize = true
		Me.titulo.BackColor = System.Drawing.Color.Transparent
		Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.titulo.ForeColor = System.Drawing.Color.Silver
		Me.titulo.Location = New System.Drawing.Point(13, 7)
		Me.titulo.Name = "titulo"
		Me.titulo.Size = New System.Drawing.Size(306, 23)
		Me.titulo.TabIndex = 9
		Me.titulo.Text = "Prometeo - Estadísticas de Uso"
		'
		'btnClose
		'
		Me.btnClose.BackColor = System.Drawing.Color.Transparent
		Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"),System.Drawing.Image)
		Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
		Me.btnClose.Location = New System.Drawing.Point(971, 0)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(53, 36)
		Me.btnClose.TabIndex = 1
		'
		'popciones2
		'
		Me.popciones2.BackColor = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(33,Byte),Integer), CType(CType(33,Byte),Integer))
		Me.popciones2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.popciones2.Controls.Add(Me.PictureBox2)
		Me.popciones2.Controls.Add(Me.PictureBox1)
		Me.popciones2.Controls.Add(Me.iPaso4)
		Me.popciones2.Controls.Add(Me.iPaso3)
		Me.popciones2.Controls.Add(Me.iPaso2)
		Me.popciones2.Controls.Add(Me.iPaso1)
		Me.popciones2.Controls.Add(Me.opcINCREMENTO)
		Me.popciones2.Controls.Add(Me.btnSaveGraphic)
		Me.popciones2.Controls.Add(Me.label10)
		Me.popciones2.Controls.Add(Me.opcSHOWTOOLSTIPS)
		Me.popciones2.Controls.Add(Me.opcTEXTO)
		Me.popciones2.Controls.Add(Me.opcSHOWBORDERS)
		Me.popciones2.Controls.Add(Me.label8)
		Me.popciones2.Controls.Add(Me.label12)
		Me.popciones2.Controls.Add(Me.opcSUPERFICIEfoc)
		Me.popciones2.Controls.Add(Me.opcBORDESfoc)
		Me.popciones2.Controls.Add(Me.opcTRANSfoc)
		Me.popciones2.Controls.Add(Me.label7)
		Me.popciones2.Controls.Add(Me.label11)
		Me.popciones2.Controls.Add(Me.label9)
		Me.popciones2.Controls.Add(Me.Label13)
		Me.popciones2.Controls.Add(Me.opcTRANS)
		Me.popciones2.Controls.Add(Me.opcSUPERFICIE)
		Me.popciones2.Controls.Add(Me.opcBORDES)
		Me.popciones2.Controls.Add(Me.MAX_REGIONS)
		Me.popciones2.Controls.Add(Me.TIPOGRAFICO)
		Me.popciones2.Controls.Add(Me.OFFSET)
		Me.popciones2.Controls.Add(Me.Label15)
		Me.popciones2.Controls.Add(Me.Label2)
		Me.popciones2.Controls.Add(Me.opcRADIOAUTO)
		Me.popciones2.Controls.Add(Me.Label1)
		Me.popciones2.Controls.Add(Me.Label14)
		Me.popciones2.Controls.Add(Me.opcRAD)
		Me.popciones2.Dock = System.Windows.Forms.DockStyle.Right
		Me.popciones2.Location = New System.Drawing.Point(674, 72)
		Me.popciones2.Name = "popciones2"
		Me.popciones2.Size = New System.Drawing.Size(336, 592)
		Me.popciones2.TabIndex = 43
		'
		'PictureBox2
		'
		Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"),System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(12, 541)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
		Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox2.TabIndex = 81
		Me.PictureBox2.TabStop = false
		'
		'PictureBox1
		'
		Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"),System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(12, 379)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox1.TabIndex = 81
		Me.PictureBox1.TabStop = false
		'
		'iPaso4
		'
		Me.iPaso4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.iPaso4.Image = CType(resources.GetObject("iPaso4.Image"),System.Drawing.Image)
		Me.iPaso4.Location = New System.Drawing.Point(12, 178)
		Me.iPaso4.Name = "iPaso4"
		Me.iPaso4.Size = New System.Drawing.Size(32, 32)
		Me.iPaso4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.iPaso4.TabIndex = 81
		Me.iPaso4.TabStop = false
		'
		'iPaso3
		'
		Me.iPaso3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.iPaso3.Image = CType(resources.GetObject("iPaso3.Image"),System.Drawing.Image)
		Me.iPaso3.Location = New System.Drawing.Point(12, 115)
		Me.iPaso3.Name = "iPaso3"
		Me.iPaso3.Size = New System.Drawing.Size(32, 32)
		Me.iPaso3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.iPaso3.TabIndex = 82
		Me.iPaso3.TabStop = false
		'
		'iPaso2
		'
		Me.iPaso2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.iPaso2.Image = CType(resources.GetObject("iPaso2.Image"),System.Drawing.Image)
		Me.iPaso2.Location = New System.Drawing.Point(12, 64)
		Me.iPaso2.Name = "iPaso2"
		Me.iPaso2.Size = New System.Drawing.Size(32, 32)
		Me.iPaso2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.iPaso2.TabIndex = 79
		Me.iPaso2.TabStop = false
		'
		'iPaso1
		'
		Me.iPaso1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.iPaso1.Image = CType(resources.GetObject("iPaso1.Image"),System.Drawing.Image)
		Me.iPaso1.Location = New System.Drawing.Point(12, 12)
		Me.iPaso1.Name = "iPaso1"
		Me.iPaso1.Size = New System.Drawing.Size(32, 32)
		Me.iPaso1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.iPaso1.TabIndex = 80
		Me.iPaso1.TabStop = false
		'
		'opcINCREMENTO
		'
		Me.opcINCREMENTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcINCREMENTO.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcINCREMENTO.ForeColor = System.Drawing.Color.White
		Me.opcINCREMENTO.Location = New System.Drawing.Point(55, 59)
		Me.opcINCREMENTO.Name = "opcINCREMENTO"
		Me.opcINCREMENTO.Size = New System.Drawing.Size(269, 48)
		Me.opcINCREMENTO.TabIndex = 78
		Me.opcINCREMENTO.TabStop = false
		Me.opcINCREMENTO.Text = "Ampliar proporción para mejorar la visualización."
		Me.opcINCREMENTO.UseVisualStyleBackColor = true
		'
		'btnSaveGraphic
		'
		Me.btnSaveGraphic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.btnSaveGraphic.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnSaveGraphic.Location = New System.Drawing.Point(55, 541)
		Me.btnSaveGraphic.Name = "btnSaveGraphic"
		Me.btnSaveGraphic.Size = New System.Drawing.Size(266, 31)
		Me.btnSaveGraphic.TabIndex = 60
		Me.btnSaveGraphic.TabStop = false
		Me.btnSaveGraphic.Text = "Exportar gráfico actual"
		Me.btnSaveGraphic.UseVisualStyleBackColor = true
		'
		'label10
		'
		Me.label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.label10.AutoSize = true
		Me.label10.ForeColor = System.Drawing.Color.White
		Me.label10.Location = New System.Drawing.Point(211, 333)
		Me.label10.Name = "label10"
		Me.label10.Size = New System.Drawing.Size(80, 18)
		Me.label10.TabIndex = 61
		Me.label10.Text = "(focused)"
		'
		'opcSHOWTOOLSTIPS
		'
		Me.opcSHOWTOOLSTIPS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcSHOWTOOLSTIPS.AutoSize = true
		Me.opcSHOWTOOLSTIPS.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcSHOWTOOLSTIPS.ForeColor = System.Drawing.Color.White
		Me.opcSHOWTOOLSTIPS.Location = New System.Drawing.Point(234, 428)
		Me.opcSHOWTOOLSTIPS.Name = "opcSHOWTOOLSTIPS"
		Me.opcSHOWTOOLSTIPS.Size = New System.Drawing.Size(86, 22)
		Me.opcSHOWTOOLSTIPS.TabIndex = 65
		Me.opcSHOWTOOLSTIPS.TabStop = false
		Me.opcSHOWTOOLSTIPS.Text = "Tooltips"
		Me.opcSHOWTOOLSTIPS.UseVisualStyleBackColor = true
		Me.opcSHOWTOOLSTIPS.Visible = false
		'
		'opcTEXTO
		'
		Me.opcTEXTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcTEXTO.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcTEXTO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.opcTEXTO.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.opcTEXTO.FormattingEnabled = true
		Me.opcTEXTO.Items.AddRange(New Object() {"Siempre.", "Solo si cabe.", "Nunca."})
		Me.opcTEXTO.Location = New System.Drawing.Point(56, 400)
		Me.opcTEXTO.Name = "opcTEXTO"
		Me.opcTEXTO.Size = New System.Drawing.Size(265, 22)
		Me.opcTEXTO.TabIndex = 67
		Me.opcTEXTO.TabStop = false
		'
		'opcSHOWBORDERS
		'
		Me.opcSHOWBORDERS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcSHOWBORDERS.AutoSize = true
		Me.opcSHOWBORDERS.Checked = true
		Me.opcSHOWBORDERS.CheckState = System.Windows.Forms.CheckState.Checked
		Me.opcSHOWBORDERS.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcSHOWBORDERS.ForeColor = System.Drawing.Color.White
		Me.opcSHOWBORDERS.Location = New System.Drawing.Point(55, 428)
		Me.opcSHOWBORDERS.Name = "opcSHOWBORDERS"
		Me.opcSHOWBORDERS.Size = New System.Drawing.Size(139, 22)
		Me.opcSHOWBORDERS.TabIndex = 64
		Me.opcSHOWBORDERS.TabStop = false
		Me.opcSHOWBORDERS.Text = "Mostrar bordes"
		Me.opcSHOWBORDERS.UseVisualStyleBackColor = true
		'
		'label8
		'
		Me.label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.label8.AutoSize = true
		Me.label8.ForeColor = System.Drawing.Color.White
		Me.label8.Location = New System.Drawing.Point(211, 282)
		Me.label8.Name = "label8"
		Me.label8.Size = New System.Drawing.Size(80, 18)
		Me.label8.TabIndex = 57
		Me.label8.Text = "(focused)"
		'
		'label12
		'
		Me.label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.label12.AutoSize = true
		Me.label12.ForeColor = System.Drawing.Color.White
		Me.label12.Location = New System.Drawing.Point(53, 379)
		Me.label12.Name = "label12"
		Me.label12.Size = New System.Drawing.Size(119, 18)
		Me.label12.TabIndex = 66
		Me.label12.Text = "Mostrar texto.."
		'
		'opcSUPERFICIEfoc
		'
		Me.opcSUPERFICIEfoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcSUPERFICIEfoc.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcSUPERFICIEfoc.Location = New System.Drawing.Point(213, 352)
		Me.opcSUPERFICIEfoc.Maximum = 100
		Me.opcSUPERFICIEfoc.Minimum = -100
		Me.opcSUPERFICIEfoc.Name = "opcSUPERFICIEfoc"
		Me.opcSUPERFICIEfoc.Size = New System.Drawing.Size(110, 45)
		Me.opcSUPERFICIEfoc.TabIndex = 62
		Me.opcSUPERFICIEfoc.TabStop = false
		Me.opcSUPERFICIEfoc.TickStyle = System.Windows.Forms.TickStyle.None
		Me.opcSUPERFICIEfoc.Value = 30
		'
		'opcBORDESfoc
		'
		Me.opcBORDESfoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcBORDESfoc.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcBORDESfoc.Location = New System.Drawing.Point(213, 301)
		Me.opcBORDESfoc.Maximum = 100
		Me.opcBORDESfoc.Minimum = -100
		Me.opcBORDESfoc.Name = "opcBORDESfoc"
		Me.opcBORDESfoc.Size = New System.Drawing.Size(110, 45)
		Me.opcBORDESfoc.TabIndex = 58
		Me.opcBORDESfoc.TabStop = false
		Me.opcBORDESfoc.TickStyle = System.Windows.Forms.TickStyle.None
		Me.opcBORDESfoc.Value = -30
		'
		'opcTRANSfoc
		'
		Me.opcTRANSfoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcTRANSfoc.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcTRANSfoc.Location = New System.Drawing.Point(212, 250)
		Me.opcTRANSfoc.Maximum = 100
		Me.opcTRANSfoc.Name = "opcTRANSfoc"
		Me.opcTRANSfoc.Size = New System.Drawing.Size(110, 45)
		Me.opcTRANSfoc.TabIndex = 54
		Me.opcTRANSfoc.TabStop = false
		Me.opcTRANSfoc.TickStyle = System.Windows.Forms.TickStyle.None
		Me.opcTRANSfoc.Value = 100
		'
		'label7
		'
		Me.label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.label7.AutoSize = true
		Me.label7.ForeColor = System.Drawing.Color.White
		Me.label7.Location = New System.Drawing.Point(210, 231)
		Me.label7.Name = "label7"
		Me.label7.Size = New System.Drawing.Size(80, 18)
		Me.label7.TabIndex = 53
		Me.label7.Text = "(focused)"
		'
		'label11
		'
		Me.label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.label11.AutoSize = true
		Me.label11.ForeColor = System.Drawing.Color.White
		Me.label11.Location = New System.Drawing.Point(54, 333)
		Me.label11.Name = "label11"
		Me.label11.Size = New System.Drawing.Size(122, 18)
		Me.label11.TabIndex = 59
		Me.label11.Text = "Brillo superficie"
		'
		'label9
		'
		Me.label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.label9.AutoSize = true
		Me.label9.ForeColor = System.Drawing.Color.White
		Me.label9.Location = New System.Drawing.Point(54, 282)
		Me.label9.Name = "label9"
		Me.label9.Size = New System.Drawing.Size(100, 18)
		Me.label9.TabIndex = 55
		Me.label9.Text = "Brillo bordes"
		'
		'Label13
		'
		Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label13.AutoSize = true
		Me.Label13.ForeColor = System.Drawing.Color.White
		Me.Label13.Location = New System.Drawing.Point(53, 231)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(113, 18)
		Me.Label13.TabIndex = 51
		Me.Label13.Text = "Transparencia"
		'
		'opcTRANS
		'
		Me.opcTRANS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcTRANS.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcTRANS.Location = New System.Drawing.Point(55, 250)
		Me.opcTRANS.Maximum = 100
		Me.opcTRANS.Name = "opcTRANS"
		Me.opcTRANS.Size = New System.Drawing.Size(110, 45)
		Me.opcTRANS.TabIndex = 52
		Me.opcTRANS.TabStop = false
		Me.opcTRANS.TickStyle = System.Windows.Forms.TickStyle.None
		Me.opcTRANS.Value = 100
		'
		'opcSUPERFICIE
		'
		Me.opcSUPERFICIE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcSUPERFICIE.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcSUPERFICIE.Location = New System.Drawing.Point(56, 352)
		Me.opcSUPERFICIE.Maximum = 100
		Me.opcSUPERFICIE.Minimum = -100
		Me.opcSUPERFICIE.Name = "opcSUPERFICIE"
		Me.opcSUPERFICIE.Size = New System.Drawing.Size(110, 45)
		Me.opcSUPERFICIE.TabIndex = 60
		Me.opcSUPERFICIE.TabStop = false
		Me.opcSUPERFICIE.TickStyle = System.Windows.Forms.TickStyle.None
		'
		'opcBORDES
		'
		Me.opcBORDES.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcBORDES.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcBORDES.Location = New System.Drawing.Point(56, 301)
		Me.opcBORDES.Maximum = 100
		Me.opcBORDES.Minimum = -100
		Me.opcBORDES.Name = "opcBORDES"
		Me.opcBORDES.Size = New System.Drawing.Size(110, 45)
		Me.opcBORDES.TabIndex = 56
		Me.opcBORDES.TabStop = false
		Me.opcBORDES.TickStyle = System.Windows.Forms.TickStyle.None
		Me.opcBORDES.Value = -30
		'
		'MAX_REGIONS
		'
		Me.MAX_REGIONS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.MAX_REGIONS.Cursor = System.Windows.Forms.Cursors.Hand
		Me.MAX_REGIONS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.MAX_REGIONS.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.MAX_REGIONS.FormattingEnabled = true
		Me.MAX_REGIONS.Items.AddRange(New Object() {"*", "001", "002", "003", "004", "005", "006", "007", "008", "009", "010", "011", "012", "013", "014", "015", "016", "017", "018", "019", "020", "025", "030", "035", "040", "045", "050", "100", "150", "200"})
		Me.MAX_REGIONS.Location = New System.Drawing.Point(246, 33)
		Me.MAX_REGIONS.Name = "MAX_REGIONS"
		Me.MAX_REGIONS.Size = New System.Drawing.Size(74, 22)
		Me.MAX_REGIONS.TabIndex = 77
		Me.MAX_REGIONS.TabStop = false
		'
		'TIPOGRAFICO
		'
		Me.TIPOGRAFICO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TIPOGRAFICO.Cursor = System.Windows.Forms.Cursors.Hand
		Me.TIPOGRAFICO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.TIPOGRAFICO.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.TIPOGRAFICO.FormattingEnabled = true
		Me.TIPOGRAFICO.Location = New System.Drawing.Point(55, 33)
		Me.TIPOGRAFICO.Name = "TIPOGRAFICO"
		Me.TIPOGRAFICO.Size = New System.Drawing.Size(185, 22)
		Me.TIPOGRAFICO.TabIndex = 76
		Me.TIPOGRAFICO.TabStop = false
		'
		'OFFSET
		'
		Me.OFFSET.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.OFFSET.Cursor = System.Windows.Forms.Cursors.Hand
		Me.OFFSET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.OFFSET.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.OFFSET.FormattingEnabled = true
		Me.OFFSET.Location = New System.Drawing.Point(56, 136)
		Me.OFFSET.Name = "OFFSET"
		Me.OFFSET.Size = New System.Drawing.Size(265, 22)
		Me.OFFSET.TabIndex = 69
		Me.OFFSET.TabStop = false
		'
		'Label15
		'
		Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label15.AutoSize = true
		Me.Label15.ForeColor = System.Drawing.Color.White
		Me.Label15.Location = New System.Drawing.Point(244, 12)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(39, 18)
		Me.Label15.TabIndex = 41
		Me.Label15.Text = "Max"
		'
		'Label2
		'
		Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label2.AutoSize = true
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.Location = New System.Drawing.Point(52, 12)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(119, 18)
		Me.Label2.TabIndex = 41
		Me.Label2.Text = "Tipo de gráfico"
		'
		'opcRADIOAUTO
		'
		Me.opcRADIOAUTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcRADIOAUTO.AutoSize = true
		Me.opcRADIOAUTO.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcRADIOAUTO.ForeColor = System.Drawing.Color.White
		Me.opcRADIOAUTO.Location = New System.Drawing.Point(209, 183)
		Me.opcRADIOAUTO.Name = "opcRADIOAUTO"
		Me.opcRADIOAUTO.Size = New System.Drawing.Size(112, 22)
		Me.opcRADIOAUTO.TabIndex = 63
		Me.opcRADIOAUTO.TabStop = false
		Me.opcRADIOAUTO.Text = "Radio Auto."
		Me.opcRADIOAUTO.UseVisualStyleBackColor = true
		'
		'Label1
		'
		Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label1.AutoSize = true
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(53, 115)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(164, 18)
		Me.Label1.TabIndex = 41
		Me.Label1.Text = "Desplazar fragmento"
		'
		'Label14
		'
		Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label14.AutoSize = true
		Me.Label14.ForeColor = System.Drawing.Color.White
		Me.Label14.Location = New System.Drawing.Point(53, 183)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(49, 18)
		Me.Label14.TabIndex = 41
		Me.Label14.Text = "Radio"
		'
		'opcRAD
		'
		Me.opcRAD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.opcRAD.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcRAD.Location = New System.Drawing.Point(56, 204)
		Me.opcRAD.Maximum = 1500
		Me.opcRAD.Minimum = 10
		Me.opcRAD.Name = "opcRAD"
		Me.opcRAD.Size = New System.Drawing.Size(265, 45)
		Me.opcRAD.TabIndex = 42
		Me.opcRAD.TabStop = false
		Me.opcRAD.TickStyle = System.Windows.Forms.TickStyle.None
		Me.opcRAD.Value = 10
		'
		'Panel1
		'
		Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Panel1.BackColor = System.Drawing.Color.Maroon
		Me.Panel1.Controls.Add(Me.btnDev1)
		Me.Panel1.Controls.Add(Me.velocidadROT)
		Me.Panel1.Controls.Add(Me.opcSOLOrot)
		Me.Panel1.Location = New System.Drawing.Point(517, 12)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(112, 82)
		Me.Panel1.TabIndex = 68
		Me.Panel1.Visible = false
		'
		'btnDev1
		'
		Me.btnDev1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnDev1.Location = New System.Drawing.Point(6, 6)
		Me.btnDev1.Name = "btnDev1"
		Me.btnDev1.Size = New System.Drawing.Size(142, 26)
		Me.btnDev1.TabIndex = 60
		Me.btnDev1.TabStop = false
		Me.btnDev1.Text = "Mostrar valores cfg"
		Me.btnDev1.UseVisualStyleBackColor = true
		'
		'velocidadROT
		'
		Me.velocidadROT.BackColor = System.Drawing.Color.White
		Me.velocidadROT.Cursor = System.Windows.Forms.Cursors.Hand
		Me.velocidadROT.LargeChange = 1
		Me.velocidadROT.Location = New System.Drawing.Point(8, 34)
		Me.velocidadROT.Name = "velocidadROT"
		Me.velocidadROT.Size = New System.Drawing.Size(45, 45)
		Me.velocidadROT.TabIndex = 47
		Me.velocidadROT.TickStyle = System.Windows.Forms.TickStyle.None
		Me.velocidadROT.Visible = false
		'
		'opcSOLOrot
		'
		Me.opcSOLOrot.AutoSize = true
		Me.opcSOLOrot.BackColor = System.Drawing.Color.Transparent
		Me.opcSOLOrot.Checked = true
		Me.opcSOLOrot.CheckState = System.Windows.Forms.CheckState.Checked
		Me.opcSOLOrot.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcSOLOrot.Enabled = false
		Me.opcSOLOrot.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
		Me.opcSOLOrot.ForeColor = System.Drawing.Color.White
		Me.opcSOLOrot.Location = New System.Drawing.Point(62, 38)
		Me.opcSOLOrot.Name = "opcSOLOrot"
		Me.opcSOLOrot.Size = New System.Drawing.Size(122, 20)
		Me.opcSOLOrot.TabIndex = 48
		Me.opcSOLOrot.Text = "Solo rotación"
		Me.opcSOLOrot.UseVisualStyleBackColor = false
		Me.opcSOLOrot.Visible = false
		'
		'label3
		'
		Me.label3.AutoSize = true
		Me.label3.BackColor = System.Drawing.Color.White
		Me.label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label3.ForeColor = System.Drawing.Color.Black
		Me.label3.Location = New System.Drawing.Point(338, 12)
		Me.label3.Name = "label3"
		Me.label3.Size = New System.Drawing.Size(83, 16)
		Me.label3.TabIndex = 73
		Me.label3.Text = "Grosor (0)"
		'
		'Label4
		'
		Me.Label4.AutoSize = true
		Me.Label4.BackColor = System.Drawing.Color.White
		Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(183, 12)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(114, 16)
		Me.Label4.TabIndex = 71
		Me.Label4.Text = "Inclinación (0)"
		'
		'opcGRO
		'
		Me.opcGRO.BackColor = System.Drawing.Color.White
		Me.opcGRO.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcGRO.Location = New System.Drawing.Point(332, 32)
		Me.opcGRO.Maximum = 200
		Me.opcGRO.Name = "opcGRO"
		Me.opcGRO.Size = New System.Drawing.Size(157, 45)
		Me.opcGRO.TabIndex = 74
		Me.opcGRO.TickStyle = System.Windows.Forms.TickStyle.None
		Me.opcGRO.Value = 1
		'
		'Label6
		'
		Me.Label6.AutoSize = true
		Me.Label6.BackColor = System.Drawing.Color.White
		Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label6.ForeColor = System.Drawing.Color.Black
		Me.Label6.Location = New System.Drawing.Point(23, 12)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(98, 16)
		Me.Label6.TabIndex = 70
		Me.Label6.Text = "Rotación (0)"
		'
		'opcROT
		'
		Me.opcROT.BackColor = System.Drawing.Color.White
		Me.opcROT.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcROT.Location = New System.Drawing.Point(18, 32)
		Me.opcROT.Maximum = 360
		Me.opcROT.Name = "opcROT"
		Me.opcROT.Size = New System.Drawing.Size(157, 45)
		Me.opcROT.TabIndex = 69
		Me.opcROT.TickStyle = System.Windows.Forms.TickStyle.None
		'
		'opcINC
		'
		Me.opcINC.BackColor = System.Drawing.Color.White
		Me.opcINC.Cursor = System.Windows.Forms.Cursors.Hand
		Me.opcINC.Location = New System.Drawing.Point(175, 32)
		Me.opcINC.Maximum = 89
		Me.opcINC.Minimum = 1
		Me.opcINC.Name = "opcINC"
		Me.opcINC.Size = New System.Drawing.Size(157, 45)
		Me.opcINC.TabIndex = 72
		Me.opcINC.TickStyle = System.Windows.Forms.TickStyle.None
		Me.opcINC.Value = 1
		'
		'popciones1
		'
		Me.popciones1.BackColor = System.Drawing.Color.White
		Me.popciones1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.popciones1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.popciones1.Controls.Add(Me.Panel1)
		Me.popciones1.Controls.Add(Me.Button1)
		Me.popciones1.Controls.Add(Me.Button2)
		Me.popciones1.Controls.Add(Me.Button9)
		Me.popciones1.Controls.Add(Me.Button10)
		Me.popciones1.Controls.Add(Me.Button11)
		Me.popciones1.Controls.Add(Me.Button12)
		Me.popciones1.Controls.Add(Me.Label21)
		Me.popciones1.Controls.Add(Me.Button8)
		Me.popciones1.Controls.Add(Me.Button5)
		Me.popciones1.Controls.Add(Me.Button7)
		Me.popciones1.Controls.Add(Me.Button4)
		Me.popciones1.Controls.Add(Me.Button6)
		Me.popciones1.Controls.Add(Me.Button3)
		Me.popciones1.Controls.Add(Me.Label16)
		Me.popciones1.Controls.Add(Me.label3)
		Me.popciones1.Controls.Add(Me.opcROT)
		Me.popciones1.Controls.Add(Me.opcINC)
		Me.popciones1.Controls.Add(Me.Label4)
		Me.popciones1.Controls.Add(Me.opcGRO)
		Me.popciones1.Controls.Add(Me.Label6)
		Me.popciones1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.popciones1.Location = New System.Drawing.Point(14, 664)
		Me.popciones1.Name = "popciones1"
		Me.popciones1.Size = New System.Drawing.Size(996, 68)
		Me.popciones1.TabIndex = 44
		'
		'Button1
		'
		Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button1.Location = New System.Drawing.Point(784, 27)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(27, 31)
		Me.Button1.TabIndex = 85
		Me.Button1.Text = "6"
		Me.Button1.UseVisualStyleBackColor = true
		'
		'Button2
		'
		Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button2.Location = New System.Drawing.Point(703, 27)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(27, 31)
		Me.Button2.TabIndex = 84
		Me.Button2.Text = "3"
		Me.Button2.UseVisualStyleBackColor = true
		'
		'Button9
		'
		Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button9.Location = New System.Drawing.Point(757, 27)
		Me.Button9.Name = "Button9"
		Me.Button9.Size = New System.Drawing.Size(27, 31)
		Me.Button9.TabIndex = 83
		Me.Button9.Text = "5"
		Me.Button9.UseVisualStyleBackColor = true
		'
		'Button10
		'
		Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button10.Location = New System.Drawing.Point(676, 27)
		Me.Button10.Name = "Button10"
		Me.Button10.Size = New System.Drawing.Size(27, 31)
		Me.Button10.TabIndex = 88
		Me.Button10.Text = "2"
		Me.Button10.UseVisualStyleBackColor = true
		'
		'Button11
		'
		Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button11.Location = New System.Drawing.Point(730, 27)
		Me.Button11.Name = "Button11"
		Me.Button11.Size = New System.Drawing.Size(27, 31)
		Me.Button11.TabIndex = 87
		Me.Button11.Text = "4"
		Me.Button11.UseVisualStyleBackColor = true
		'
		'Button12
		'
		Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button12.Location = New System.Drawing.Point(649, 27)
		Me.Button12.Name = "Button12"
		Me.Button12.Size = New System.Drawing.Size(27, 31)
		Me.Button12.TabIndex = 86
		Me.Button12.Text = "1"
		Me.Button12.UseVisualStyleBackColor = true
		'
		'Label21
		'
		Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label21.AutoSize = true
		Me.Label21.BackColor = System.Drawing.Color.White
		Me.Label21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label21.Location = New System.Drawing.Point(646, 8)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(155, 16)
		Me.Label21.TabIndex = 82
		Me.Label21.Text = "Config. pregrabadas"
		'
		'Button8
		'
		Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button8.Location = New System.Drawing.Point(952, 27)
		Me.Button8.Name = "Button8"
		Me.Button8.Size = New System.Drawing.Size(27, 31)
		Me.Button8.TabIndex = 78
		Me.Button8.Text = "6"
		Me.Button8.UseVisualStyleBackColor = true
		'
		'Button5
		'
		Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button5.Location = New System.Drawing.Point(871, 27)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(27, 31)
		Me.Button5.TabIndex = 77
		Me.Button5.Text = "3"
		Me.Button5.UseVisualStyleBackColor = true
		'
		'Button7
		'
		Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button7.Location = New System.Drawing.Point(925, 27)
		Me.Button7.Name = "Button7"
		Me.Button7.Size = New System.Drawing.Size(27, 31)
		Me.Button7.TabIndex = 76
		Me.Button7.Text = "5"
		Me.Button7.UseVisualStyleBackColor = true
		'
		'Button4
		'
		Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button4.Location = New System.Drawing.Point(844, 27)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(27, 31)
		Me.Button4.TabIndex = 81
		Me.Button4.Text = "2"
		Me.Button4.UseVisualStyleBackColor = true
		'
		'Button6
		'
		Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button6.Location = New System.Drawing.Point(898, 27)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(27, 31)
		Me.Button6.TabIndex = 80
		Me.Button6.Text = "4"
		Me.Button6.UseVisualStyleBackColor = true
		'
		'Button3
		'
		Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3.Location = New System.Drawing.Point(817, 27)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(27, 31)
		Me.Button3.TabIndex = 79
		Me.Button3.Text = "1"
		Me.Button3.UseVisualStyleBackColor = true
		'
		'Label16
		'
		Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.Label16.AutoSize = true
		Me.Label16.BackColor = System.Drawing.Color.White
		Me.Label16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label16.Location = New System.Drawing.Point(814, 8)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(149, 16)
		Me.Label16.TabIndex = 75
		Me.Label16.Text = "Vistas pregrabadas"
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.Transparent
		Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"),System.Drawing.Image)
		Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.Panel2.Location = New System.Drawing.Point(0, 732)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(1024, 10)
		Me.Panel2.TabIndex = 45
		'
		'barra
		'
		Me.barra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.barra.Location = New System.Drawing.Point(21, 27)
		Me.barra.Name = "barra"
		Me.barra.Size = New System.Drawing.Size(253, 19)
		Me.barra.TabIndex = 46
		'
		'pcarga
		'
		Me.pcarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(233,Byte),Integer), CType(CType(233,Byte),Integer), CType(CType(233,Byte),Integer))
		Me.pcarga.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.pcarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pcarga.Controls.Add(Me.barra)
		Me.pcarga.Controls.Add(Me.Label5)
		Me.pcarga.Location = New System.Drawing.Point(17, 11)
		Me.pcarga.MinimumSize = New System.Drawing.Size(200, 60)
		Me.pcarga.Name = "pcarga"
		Me.pcarga.Size = New System.Drawing.Size(296, 60)
		Me.pcarga.TabIndex = 47
		Me.pcarga.Visible = false
		'
		'Label5
		'
		Me.Label5.AutoSize = true
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Location = New System.Drawing.Point(18, 6)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(191, 18)
		Me.Label5.TabIndex = 51
		Me.Label5.Text = "Generando estadísticas.."
		'
		'PIECHART
		'
		Me.PIECHART.BackgroundImage = CType(resources.GetObject("PIECHART.BackgroundImage"),System.Drawing.Image)
		Me.PIECHART.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.PIECHART.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PIECHART.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.PIECHART.Location = New System.Drawing.Point(0, 0)
		Me.PIECHART.Name = "PIECHART"
		Me.PIECHART.Radius = 150!
		Me.PIECHART.Size = New System.Drawing.Size(330, 590)
		Me.PIECHART.TabIndex = 48
		Me.PIECHART.Text = "PieChart1"
		Me.PIECHART.Thickness = 50!
		'
		'plateral
		'
		Me.plateral.AutoScroll = true
		Me.plateral.BackColor = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(33,Byte),Integer), CType(CType(33,Byte),Integer))
		Me.plateral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.plateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.plateral.Dock = System.Windows.Forms.DockStyle.Left
		Me.plateral.Location = New System.Drawing.Point(14, 72)
		Me.plateral.Name = "plateral"
		Me.plateral.Size = New System.Drawing.Size(328, 592)
		Me.plateral.TabIndex = 49
		Me.plateral.Visible = false
		'
		'ppiechart
		'
		Me.ppiechart.AutoScroll = true
		Me.ppiechart.BackColor = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(33,Byte),Integer), CType(CType(33,Byte),Integer))
		Me.ppiechart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.ppiechart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ppiechart.Controls.Add(Me.pcarga)
		Me.ppiechart.Controls.Add(Me.PIECHART)
		Me.ppiechart.Dock = System.Windows.Forms.DockStyle.Fill
		Me.ppiechart.Location = New System.Drawing.Point(342, 72)
		Me.ppiechart.Name = "ppiechart"
		Me.ppiechart.Size = New System.Drawing.Size(332, 592)
		Me.ppiechart.TabIndex = 50
		'
		'estadisticas
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44,Byte),Integer), CType(CType(44,Byte),Integer), CType(CType(44,Byte),Integer))
		Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ClientSize = New System.Drawing.Size(1024, 742)
		Me.Controls.Add(Me.ppiechart)
		Me.Controls.Add(Me.plateral)
		Me.Controls.Add(Me.popciones2)
		Me.Controls.Add(Me.popciones1)
		Me.Controls.Add(Me.p4)
		Me.Controls.Add(Me.p3)
		Me.Controls.Add(Me.Panel2)
		Me.Controls.Add(Me.p1)
		Me.Controls.Add(Me.pmenu1)
		Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.ForeColor = System.Drawing.Color.Black
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.MinimizeBox = false
		Me.MinimumSize = New System.Drawing.Size(1024, 726)
		Me.Name = "estadisticas"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Prometeo"
		Me.p1.ResumeLayout(false)
		Me.p1.PerformLayout
		Me.pmenu1.ResumeLayout(false)
		Me.pmenu1.PerformLayout
		Me.phide.ResumeLayout(false)
		Me.popciones2.ResumeLayout(false)
		Me.popciones2.PerformLayout
		CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.iPaso4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.iPaso3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.iPaso2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.iPaso1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcSUPERFICIEfoc,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcBORDESfoc,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcTRANSfoc,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcTRANS,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcSUPERFICIE,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcBORDES,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcRAD,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel1.ResumeLayout(false)
		Me.Panel1.PerformLayout
		CType(Me.velocidadROT,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcGRO,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcROT,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.opcINC,System.ComponentModel.ISupportInitialize).EndInit
		Me.popciones1.ResumeLayout(false)
		Me.popciones1.PerformLayout
		Me.pcarga.ResumeLayout(false)
		Me.pcarga.PerformLayout
		Me.ppiechart.ResumeLayout(false)
		Me.ResumeLayout(false)

End Sub
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel 'Para poder mover la ventana
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents popciones2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnDev1 As System.Windows.Forms.Button
    Public WithEvents velocidadROT As System.Windows.Forms.TrackBar
    Friend WithEvents opcSOLOrot As System.Windows.Forms.CheckBox
    Private WithEvents opcTEXTO As System.Windows.Forms.ComboBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Public WithEvents opcSHOWTOOLSTIPS As System.Windows.Forms.CheckBox
    Public WithEvents opcSHOWBORDERS As System.Windows.Forms.CheckBox
    Public WithEvents opcRADIOAUTO As System.Windows.Forms.CheckBox
    Friend WithEvents btnSaveGraphic As System.Windows.Forms.Button
    Public WithEvents opcSUPERFICIEfoc As System.Windows.Forms.TrackBar
    Private WithEvents label10 As System.Windows.Forms.Label
    Public WithEvents opcBORDESfoc As System.Windows.Forms.TrackBar
    Private WithEvents label8 As System.Windows.Forms.Label
    Public WithEvents opcTRANSfoc As System.Windows.Forms.TrackBar
    Private WithEvents label7 As System.Windows.Forms.Label
    Public WithEvents opcSUPERFICIE As System.Windows.Forms.TrackBar
    Private WithEvents label11 As System.Windows.Forms.Label
    Public WithEvents opcBORDES As System.Windows.Forms.TrackBar
    Private WithEvents label9 As System.Windows.Forms.Label
    Public WithEvents opcTRANS As System.Windows.Forms.TrackBar
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents opcRAD As System.Windows.Forms.TrackBar
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents opcGRO As System.Windows.Forms.TrackBar
    Private WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents opcROT As System.Windows.Forms.TrackBar
    Public WithEvents opcINC As System.Windows.Forms.TrackBar
    Friend WithEvents popciones1 As System.Windows.Forms.Panel
    Public WithEvents OPC_showOpcs As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Private WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents OFFSET As System.Windows.Forms.ComboBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents MAX_REGIONS As System.Windows.Forms.ComboBox
    Public WithEvents TIPOGRAFICO As System.Windows.Forms.ComboBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
    Friend WithEvents pcarga As System.Windows.Forms.Panel
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents opcINCREMENTO As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso4 As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso3 As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso2 As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents plateral As System.Windows.Forms.Panel
    Friend WithEvents ppiechart As System.Windows.Forms.Panel
    Public WithEvents OPC_ShowElems As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Public WithEvents PIECHART As PhoenixGraphics.Windows.Forms.PieChart
    Friend WithEvents imin0 As System.Windows.Forms.Panel
    Friend WithEvents imin1 As System.Windows.Forms.Panel
    Friend WithEvents imax0 As System.Windows.Forms.Panel
    Friend WithEvents imax1 As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents btnMax As System.Windows.Forms.Panel
End Class
