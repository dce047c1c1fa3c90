<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class configGame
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(configGame))
        Me.p4 = New System.Windows.Forms.Panel
        Me.p1 = New System.Windows.Forms.Panel
        Me.p3 = New System.Windows.Forms.Panel
        Me.p2 = New System.Windows.Forms.Panel
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.iconoEliminar = New System.Windows.Forms.PictureBox
        Me.btnEliminar = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnAdd = New System.Windows.Forms.LinkLabel
        Me.pmenu1 = New System.Windows.Forms.Panel
        Me.phide = New System.Windows.Forms.Panel
        Me.iPreviewND = New System.Windows.Forms.PictureBox
        Me.iPaso4b = New System.Windows.Forms.PictureBox
        Me.iPaso4a = New System.Windows.Forms.PictureBox
        Me.iPaso3b = New System.Windows.Forms.PictureBox
        Me.iPaso3a = New System.Windows.Forms.PictureBox
        Me.icls0 = New System.Windows.Forms.Panel
        Me.iPaso2b = New System.Windows.Forms.PictureBox
        Me.iPaso2a = New System.Windows.Forms.PictureBox
        Me.icls1 = New System.Windows.Forms.Panel
        Me.iPaso1b = New System.Windows.Forms.PictureBox
        Me.iPaso1a = New System.Windows.Forms.PictureBox
        Me.titulo = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.tFILE = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.tNOMBRE = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tIMAGEN = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.previewCaratula = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnEditar = New System.Windows.Forms.Button
        Me.btnBorrar = New System.Windows.Forms.Button
        Me.ppreview = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.iPaso1 = New System.Windows.Forms.PictureBox
        Me.iPaso2 = New System.Windows.Forms.PictureBox
        Me.iPaso3 = New System.Windows.Forms.PictureBox
        Me.iPaso4 = New System.Windows.Forms.PictureBox
        Me.pGENEROS = New System.Windows.Forms.Panel
        Me.tGENEROS = New System.Windows.Forms.TextBox
        Me.LGENEROS = New System.Windows.Forms.ComboBox
        Me.tParametros = New System.Windows.Forms.LinkLabel
        Me.p2.SuspendLayout()
        CType(Me.iconoEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        CType(Me.iPreviewND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso4b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso4a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso3b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.previewCaratula, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ppreview.SuspendLayout()
        CType(Me.iPaso1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPaso4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pGENEROS.SuspendLayout()
        Me.SuspendLayout()
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(860, 46)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(14, 368)
        Me.p4.TabIndex = 17
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(14, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(860, 10)
        Me.p1.TabIndex = 14
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 36)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(14, 378)
        Me.p3.TabIndex = 12
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImage = CType(resources.GetObject("p2.BackgroundImage"), System.Drawing.Image)
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Controls.Add(Me.btnAceptar)
        Me.p2.Controls.Add(Me.iconoEliminar)
        Me.p2.Controls.Add(Me.btnEliminar)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(0, 414)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(874, 76)
        Me.p2.TabIndex = 11
        '
        'btnAceptar
        '
        Me.btnAceptar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptar.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.ForeColor = System.Drawing.Color.Black
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAceptar.Location = New System.Drawing.Point(701, 18)
        Me.btnAceptar.MaximumSize = New System.Drawing.Size(150, 40)
        Me.btnAceptar.MinimumSize = New System.Drawing.Size(150, 40)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(150, 40)
        Me.btnAceptar.TabIndex = 27
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'iconoEliminar
        '
        Me.iconoEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iconoEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iconoEliminar.Image = CType(resources.GetObject("iconoEliminar.Image"), System.Drawing.Image)
        Me.iconoEliminar.Location = New System.Drawing.Point(28, 21)
        Me.iconoEliminar.Name = "iconoEliminar"
        Me.iconoEliminar.Size = New System.Drawing.Size(32, 32)
        Me.iconoEliminar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iconoEliminar.TabIndex = 26
        Me.iconoEliminar.TabStop = False
        Me.iconoEliminar.Visible = False
        '
        'btnEliminar
        '
        Me.btnEliminar.ActiveLinkColor = System.Drawing.Color.Maroon
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.AutoSize = True
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.ForeColor = System.Drawing.Color.Blue
        Me.btnEliminar.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.btnEliminar.LinkColor = System.Drawing.Color.Blue
        Me.btnEliminar.Location = New System.Drawing.Point(68, 29)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(182, 18)
        Me.btnEliminar.TabIndex = 7
        Me.btnEliminar.TabStop = True
        Me.btnEliminar.Text = "Eliminar ficha del juego"
        Me.btnEliminar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEliminar.Visible = False
        Me.btnEliminar.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(801, 364)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'btnAdd
        '
        Me.btnAdd.ActiveLinkColor = System.Drawing.Color.White
        Me.btnAdd.AutoSize = True
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.btnAdd.LinkColor = System.Drawing.Color.Silver
        Me.btnAdd.Location = New System.Drawing.Point(563, 372)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(229, 18)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.TabStop = True
        Me.btnAdd.Text = "Buscar carátula en el servidor"
        Me.btnAdd.VisitedLinkColor = System.Drawing.Color.White
        '
        'pmenu1
        '
        Me.pmenu1.BackgroundImage = CType(resources.GetObject("pmenu1.BackgroundImage"), System.Drawing.Image)
        Me.pmenu1.Controls.Add(Me.phide)
        Me.pmenu1.Controls.Add(Me.titulo)
        Me.pmenu1.Controls.Add(Me.btnClose)
        Me.pmenu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pmenu1.Location = New System.Drawing.Point(0, 0)
        Me.pmenu1.Name = "pmenu1"
        Me.pmenu1.Size = New System.Drawing.Size(874, 36)
        Me.pmenu1.TabIndex = 15
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.iPreviewND)
        Me.phide.Controls.Add(Me.iPaso4b)
        Me.phide.Controls.Add(Me.iPaso4a)
        Me.phide.Controls.Add(Me.iPaso3b)
        Me.phide.Controls.Add(Me.iPaso3a)
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.iPaso2b)
        Me.phide.Controls.Add(Me.iPaso2a)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Controls.Add(Me.iPaso1b)
        Me.phide.Controls.Add(Me.iPaso1a)
        Me.phide.Location = New System.Drawing.Point(354, 12)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(315, 155)
        Me.phide.TabIndex = 19
        Me.phide.Visible = False
        '
        'iPreviewND
        '
        Me.iPreviewND.Image = CType(resources.GetObject("iPreviewND.Image"), System.Drawing.Image)
        Me.iPreviewND.Location = New System.Drawing.Point(18, 55)
        Me.iPreviewND.Name = "iPreviewND"
        Me.iPreviewND.Size = New System.Drawing.Size(72, 72)
        Me.iPreviewND.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iPreviewND.TabIndex = 24
        Me.iPreviewND.TabStop = False
        '
        'iPaso4b
        '
        Me.iPaso4b.Image = CType(resources.GetObject("iPaso4b.Image"), System.Drawing.Image)
        Me.iPaso4b.Location = New System.Drawing.Point(233, 114)
        Me.iPaso4b.Name = "iPaso4b"
        Me.iPaso4b.Size = New System.Drawing.Size(32, 32)
        Me.iPaso4b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso4b.TabIndex = 27
        Me.iPaso4b.TabStop = False
        '
        'iPaso4a
        '
        Me.iPaso4a.Image = CType(resources.GetObject("iPaso4a.Image"), System.Drawing.Image)
        Me.iPaso4a.Location = New System.Drawing.Point(196, 114)
        Me.iPaso4a.Name = "iPaso4a"
        Me.iPaso4a.Size = New System.Drawing.Size(32, 32)
        Me.iPaso4a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso4a.TabIndex = 27
        Me.iPaso4a.TabStop = False
        '
        'iPaso3b
        '
        Me.iPaso3b.Image = CType(resources.GetObject("iPaso3b.Image"), System.Drawing.Image)
        Me.iPaso3b.Location = New System.Drawing.Point(233, 82)
        Me.iPaso3b.Name = "iPaso3b"
        Me.iPaso3b.Size = New System.Drawing.Size(32, 32)
        Me.iPaso3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso3b.TabIndex = 27
        Me.iPaso3b.TabStop = False
        '
        'iPaso3a
        '
        Me.iPaso3a.Image = CType(resources.GetObject("iPaso3a.Image"), System.Drawing.Image)
        Me.iPaso3a.Location = New System.Drawing.Point(196, 82)
        Me.iPaso3a.Name = "iPaso3a"
        Me.iPaso3a.Size = New System.Drawing.Size(32, 32)
        Me.iPaso3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso3a.TabIndex = 27
        Me.iPaso3a.TabStop = False
        '
        'icls0
        '
        Me.icls0.BackColor = System.Drawing.Color.Transparent
        Me.icls0.BackgroundImage = CType(resources.GetObject("icls0.BackgroundImage"), System.Drawing.Image)
        Me.icls0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.icls0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.icls0.Location = New System.Drawing.Point(18, 13)
        Me.icls0.Name = "icls0"
        Me.icls0.Size = New System.Drawing.Size(53, 36)
        Me.icls0.TabIndex = 2
        '
        'iPaso2b
        '
        Me.iPaso2b.Image = CType(resources.GetObject("iPaso2b.Image"), System.Drawing.Image)
        Me.iPaso2b.Location = New System.Drawing.Point(233, 50)
        Me.iPaso2b.Name = "iPaso2b"
        Me.iPaso2b.Size = New System.Drawing.Size(32, 32)
        Me.iPaso2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso2b.TabIndex = 27
        Me.iPaso2b.TabStop = False
        '
        'iPaso2a
        '
        Me.iPaso2a.Image = CType(resources.GetObject("iPaso2a.Image"), System.Drawing.Image)
        Me.iPaso2a.Location = New System.Drawing.Point(196, 50)
        Me.iPaso2a.Name = "iPaso2a"
        Me.iPaso2a.Size = New System.Drawing.Size(32, 32)
        Me.iPaso2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso2a.TabIndex = 27
        Me.iPaso2a.TabStop = False
        '
        'icls1
        '
        Me.icls1.BackColor = System.Drawing.Color.Transparent
        Me.icls1.BackgroundImage = CType(resources.GetObject("icls1.BackgroundImage"), System.Drawing.Image)
        Me.icls1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.icls1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.icls1.Location = New System.Drawing.Point(77, 13)
        Me.icls1.Name = "icls1"
        Me.icls1.Size = New System.Drawing.Size(53, 36)
        Me.icls1.TabIndex = 2
        '
        'iPaso1b
        '
        Me.iPaso1b.Image = CType(resources.GetObject("iPaso1b.Image"), System.Drawing.Image)
        Me.iPaso1b.Location = New System.Drawing.Point(233, 18)
        Me.iPaso1b.Name = "iPaso1b"
        Me.iPaso1b.Size = New System.Drawing.Size(32, 32)
        Me.iPaso1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso1b.TabIndex = 27
        Me.iPaso1b.TabStop = False
        '
        'iPaso1a
        '
        Me.iPaso1a.Image = CType(resources.GetObject("iPaso1a.Image"), System.Drawing.Image)
        Me.iPaso1a.Location = New System.Drawing.Point(196, 18)
        Me.iPaso1a.Name = "iPaso1a"
        Me.iPaso1a.Size = New System.Drawing.Size(32, 32)
        Me.iPaso1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso1a.TabIndex = 27
        Me.iPaso1a.TabStop = False
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(239, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Configuración del Juego"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(821, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(425, 243)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 18)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Ubicación física"
        '
        'tFILE
        '
        Me.tFILE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tFILE.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tFILE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.tFILE.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.tFILE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tFILE.ForeColor = System.Drawing.Color.Silver
        Me.tFILE.Location = New System.Drawing.Point(428, 263)
        Me.tFILE.Name = "tFILE"
        Me.tFILE.Size = New System.Drawing.Size(364, 26)
        Me.tFILE.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(798, 261)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 30)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Button1, "Seleccionar ubicación del archivo..")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tNOMBRE
        '
        Me.tNOMBRE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tNOMBRE.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.tNOMBRE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tNOMBRE.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tNOMBRE.ForeColor = System.Drawing.Color.Silver
        Me.tNOMBRE.Location = New System.Drawing.Point(428, 91)
        Me.tNOMBRE.Name = "tNOMBRE"
        Me.tNOMBRE.Size = New System.Drawing.Size(405, 31)
        Me.tNOMBRE.TabIndex = 0
        Me.tNOMBRE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Silver
        Me.Label3.Location = New System.Drawing.Point(425, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Nombre real"
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(425, 297)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 18)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Imagen actual"
        '
        'tIMAGEN
        '
        Me.tIMAGEN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tIMAGEN.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tIMAGEN.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.tIMAGEN.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.tIMAGEN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIMAGEN.ForeColor = System.Drawing.Color.Silver
        Me.tIMAGEN.Location = New System.Drawing.Point(428, 317)
        Me.tIMAGEN.Name = "tIMAGEN"
        Me.tIMAGEN.Size = New System.Drawing.Size(364, 26)
        Me.tIMAGEN.TabIndex = 7
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(798, 315)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 30)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Button2, "Seleccionar ubicación de la imagen..")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'previewCaratula
        '
        Me.previewCaratula.BackColor = System.Drawing.Color.Transparent
        Me.previewCaratula.Image = CType(resources.GetObject("previewCaratula.Image"), System.Drawing.Image)
        Me.previewCaratula.Location = New System.Drawing.Point(14, 24)
        Me.previewCaratula.Name = "previewCaratula"
        Me.previewCaratula.Size = New System.Drawing.Size(320, 320)
        Me.previewCaratula.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.previewCaratula.TabIndex = 23
        Me.previewCaratula.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Ayuda adicional"
        '
        'btnEditar
        '
        Me.btnEditar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditar.ForeColor = System.Drawing.Color.Black
        Me.btnEditar.Location = New System.Drawing.Point(730, 147)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(35, 30)
        Me.btnEditar.TabIndex = 2
        Me.btnEditar.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnEditar, "Editar géneros..")
        Me.btnEditar.UseVisualStyleBackColor = True
        '
        'btnBorrar
        '
        Me.btnBorrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBorrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBorrar.ForeColor = System.Drawing.Color.Black
        Me.btnBorrar.Location = New System.Drawing.Point(768, 147)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(65, 30)
        Me.btnBorrar.TabIndex = 3
        Me.btnBorrar.Text = "Borrar"
        Me.ToolTip1.SetToolTip(Me.btnBorrar, "Borrar lista de géneros actual..")
        Me.btnBorrar.UseVisualStyleBackColor = True
        '
        'ppreview
        '
        Me.ppreview.BackgroundImage = CType(resources.GetObject("ppreview.BackgroundImage"), System.Drawing.Image)
        Me.ppreview.Controls.Add(Me.previewCaratula)
        Me.ppreview.Dock = System.Windows.Forms.DockStyle.Left
        Me.ppreview.Location = New System.Drawing.Point(14, 46)
        Me.ppreview.Name = "ppreview"
        Me.ppreview.Size = New System.Drawing.Size(349, 368)
        Me.ppreview.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(425, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 18)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Género/s"
        '
        'iPaso1
        '
        Me.iPaso1.Image = CType(resources.GetObject("iPaso1.Image"), System.Drawing.Image)
        Me.iPaso1.Location = New System.Drawing.Point(381, 78)
        Me.iPaso1.Name = "iPaso1"
        Me.iPaso1.Size = New System.Drawing.Size(32, 32)
        Me.iPaso1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso1.TabIndex = 27
        Me.iPaso1.TabStop = False
        '
        'iPaso2
        '
        Me.iPaso2.Image = CType(resources.GetObject("iPaso2.Image"), System.Drawing.Image)
        Me.iPaso2.Location = New System.Drawing.Point(381, 137)
        Me.iPaso2.Name = "iPaso2"
        Me.iPaso2.Size = New System.Drawing.Size(32, 32)
        Me.iPaso2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso2.TabIndex = 27
        Me.iPaso2.TabStop = False
        '
        'iPaso3
        '
        Me.iPaso3.Image = CType(resources.GetObject("iPaso3.Image"), System.Drawing.Image)
        Me.iPaso3.Location = New System.Drawing.Point(381, 241)
        Me.iPaso3.Name = "iPaso3"
        Me.iPaso3.Size = New System.Drawing.Size(32, 32)
        Me.iPaso3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso3.TabIndex = 27
        Me.iPaso3.TabStop = False
        '
        'iPaso4
        '
        Me.iPaso4.Image = CType(resources.GetObject("iPaso4.Image"), System.Drawing.Image)
        Me.iPaso4.Location = New System.Drawing.Point(381, 302)
        Me.iPaso4.Name = "iPaso4"
        Me.iPaso4.Size = New System.Drawing.Size(32, 32)
        Me.iPaso4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iPaso4.TabIndex = 27
        Me.iPaso4.TabStop = False
        '
        'pGENEROS
        '
        Me.pGENEROS.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.pGENEROS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pGENEROS.Controls.Add(Me.tGENEROS)
        Me.pGENEROS.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pGENEROS.Location = New System.Drawing.Point(428, 179)
        Me.pGENEROS.Name = "pGENEROS"
        Me.pGENEROS.Size = New System.Drawing.Size(405, 52)
        Me.pGENEROS.TabIndex = 30
        '
        'tGENEROS
        '
        Me.tGENEROS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tGENEROS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.tGENEROS.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.tGENEROS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tGENEROS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tGENEROS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tGENEROS.ForeColor = System.Drawing.Color.Silver
        Me.tGENEROS.Location = New System.Drawing.Point(0, 0)
        Me.tGENEROS.Multiline = True
        Me.tGENEROS.Name = "tGENEROS"
        Me.tGENEROS.Size = New System.Drawing.Size(403, 50)
        Me.tGENEROS.TabIndex = 4
        '
        'LGENEROS
        '
        Me.LGENEROS.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.LGENEROS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LGENEROS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LGENEROS.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LGENEROS.ForeColor = System.Drawing.Color.Silver
        Me.LGENEROS.FormattingEnabled = True
        Me.LGENEROS.Location = New System.Drawing.Point(428, 150)
        Me.LGENEROS.Name = "LGENEROS"
        Me.LGENEROS.Size = New System.Drawing.Size(296, 26)
        Me.LGENEROS.TabIndex = 1
        '
        'tParametros
        '
        Me.tParametros.ActiveLinkColor = System.Drawing.Color.White
        Me.tParametros.AutoSize = True
        Me.tParametros.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tParametros.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tParametros.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.tParametros.LinkColor = System.Drawing.Color.Silver
        Me.tParametros.Location = New System.Drawing.Point(425, 372)
        Me.tParametros.Name = "tParametros"
        Me.tParametros.Size = New System.Drawing.Size(104, 18)
        Me.tParametros.TabIndex = 31
        Me.tParametros.TabStop = True
        Me.tParametros.Text = "Parámetros.."
        Me.tParametros.VisitedLinkColor = System.Drawing.Color.White
        '
        'configGame
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(874, 490)
        Me.Controls.Add(Me.tParametros)
        Me.Controls.Add(Me.btnBorrar)
        Me.Controls.Add(Me.LGENEROS)
        Me.Controls.Add(Me.pGENEROS)
        Me.Controls.Add(Me.btnEditar)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.iPaso4)
        Me.Controls.Add(Me.iPaso3)
        Me.Controls.Add(Me.iPaso2)
        Me.Controls.Add(Me.iPaso1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ppreview)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tNOMBRE)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tIMAGEN)
        Me.Controls.Add(Me.tFILE)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.pmenu1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Silver
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "configGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        CType(Me.iconoEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        Me.phide.PerformLayout()
        CType(Me.iPreviewND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso4b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso4a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso3b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.previewCaratula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ppreview.ResumeLayout(False)
        CType(Me.iPaso1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPaso4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pGENEROS.ResumeLayout(False)
        Me.pGENEROS.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tFILE As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tNOMBRE As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tIMAGEN As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents previewCaratula As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdd As System.Windows.Forms.LinkLabel
    Friend WithEvents iPreviewND As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ppreview As System.Windows.Forms.Panel
    Friend WithEvents btnEliminar As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents iconoEliminar As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents iPaso1 As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso2 As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso3 As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso4 As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso4b As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso4a As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso3b As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso3a As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso2b As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso2a As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso1b As System.Windows.Forms.PictureBox
    Friend WithEvents iPaso1a As System.Windows.Forms.PictureBox
    Friend WithEvents btnEditar As System.Windows.Forms.Button
    Friend WithEvents pGENEROS As System.Windows.Forms.Panel
    Friend WithEvents LGENEROS As System.Windows.Forms.ComboBox
    Friend WithEvents tGENEROS As System.Windows.Forms.TextBox
    Friend WithEvents btnBorrar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents tParametros As System.Windows.Forms.LinkLabel
End Class
