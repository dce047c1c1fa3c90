<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class disponibles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(disponibles))
        Me.pbuttons = New System.Windows.Forms.Panel
        Me.btnRequest = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.busqueda = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.btnSeleccionar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.aviso = New System.Windows.Forms.Label
        Me.pmenu1 = New System.Windows.Forms.Panel
        Me.phide = New System.Windows.Forms.Panel
        Me.iAUX = New System.Windows.Forms.PictureBox
        Me.iPreviewND = New System.Windows.Forms.PictureBox
        Me.i2 = New System.Windows.Forms.PictureBox
        Me.i1 = New System.Windows.Forms.PictureBox
        Me.i0 = New System.Windows.Forms.PictureBox
        Me.icls0 = New System.Windows.Forms.Panel
        Me.icls1 = New System.Windows.Forms.Panel
        Me.titulo = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Panel
        Me.resultados = New System.Windows.Forms.ListBox
        Me.p4 = New System.Windows.Forms.Panel
        Me.estiloCaratula = New System.Windows.Forms.ComboBox
        Me.bExacta = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.previewON = New System.Windows.Forms.CheckBox
        Me.previewCaratula = New System.Windows.Forms.PictureBox
        Me.p3 = New System.Windows.Forms.Panel
        Me.p1 = New System.Windows.Forms.Panel
        Me.AvisoNoRegistrado = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.pcenter = New System.Windows.Forms.Panel
        Me.filtrados = New System.Windows.Forms.ListBox
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.paviso = New System.Windows.Forms.Panel
        Me.pbuttons.SuspendLayout()
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        CType(Me.iAUX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPreviewND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p4.SuspendLayout()
        CType(Me.previewCaratula, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1.SuspendLayout()
        Me.AvisoNoRegistrado.SuspendLayout()
        Me.pcenter.SuspendLayout()
        Me.paviso.SuspendLayout()
        Me.SuspendLayout()
        '
        'pbuttons
        '
        Me.pbuttons.BackColor = System.Drawing.Color.White
        Me.pbuttons.BackgroundImage = CType(resources.GetObject("pbuttons.BackgroundImage"), System.Drawing.Image)
        Me.pbuttons.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbuttons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbuttons.Controls.Add(Me.btnRequest)
        Me.pbuttons.Controls.Add(Me.Button3)
        Me.pbuttons.Controls.Add(Me.busqueda)
        Me.pbuttons.Controls.Add(Me.Button2)
        Me.pbuttons.Controls.Add(Me.btnSeleccionar)
        Me.pbuttons.Controls.Add(Me.Label1)
        Me.pbuttons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbuttons.Location = New System.Drawing.Point(0, 458)
        Me.pbuttons.Name = "pbuttons"
        Me.pbuttons.Size = New System.Drawing.Size(948, 86)
        Me.pbuttons.TabIndex = 5
        '
        'btnRequest
        '
        Me.btnRequest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRequest.Enabled = False
        Me.btnRequest.Location = New System.Drawing.Point(514, 49)
        Me.btnRequest.Name = "btnRequest"
        Me.btnRequest.Size = New System.Drawing.Size(254, 24)
        Me.btnRequest.TabIndex = 4
        Me.btnRequest.Text = "Solicitar carátula para el título actual"
        Me.btnRequest.UseVisualStyleBackColor = True
        Me.btnRequest.Visible = False
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(204, 49)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(149, 24)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Restaurar búsqueda"
        Me.tip.SetToolTip(Me.Button3, "Restaurar título buscado")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'busqueda
        '
        Me.busqueda.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.busqueda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.busqueda.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.busqueda.ForeColor = System.Drawing.Color.Silver
        Me.busqueda.Location = New System.Drawing.Point(205, 15)
        Me.busqueda.Name = "busqueda"
        Me.busqueda.Size = New System.Drawing.Size(716, 31)
        Me.busqueda.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(359, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(149, 24)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Borrar criterio"
        Me.tip.SetToolTip(Me.Button2, "Borrar criterio de búsqueda")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnSeleccionar
        '
        Me.btnSeleccionar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSeleccionar.Location = New System.Drawing.Point(774, 49)
        Me.btnSeleccionar.Name = "btnSeleccionar"
        Me.btnSeleccionar.Size = New System.Drawing.Size(149, 24)
        Me.btnSeleccionar.TabIndex = 2
        Me.btnSeleccionar.Text = "Seleccionar imagen"
        Me.btnSeleccionar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(28, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Buscar en el servidor:"
        '
        'aviso
        '
        Me.aviso.BackColor = System.Drawing.Color.Transparent
        Me.aviso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aviso.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aviso.ForeColor = System.Drawing.Color.White
        Me.aviso.Location = New System.Drawing.Point(0, 0)
        Me.aviso.Name = "aviso"
        Me.aviso.Size = New System.Drawing.Size(948, 31)
        Me.aviso.TabIndex = 1
        Me.aviso.Text = "No se ha encontrado ningún resultado"
        Me.aviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.pmenu1.Size = New System.Drawing.Size(948, 36)
        Me.pmenu1.TabIndex = 16
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.iAUX)
        Me.phide.Controls.Add(Me.iPreviewND)
        Me.phide.Controls.Add(Me.i2)
        Me.phide.Controls.Add(Me.i1)
        Me.phide.Controls.Add(Me.i0)
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(293, 7)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(320, 144)
        Me.phide.TabIndex = 19
        Me.phide.Visible = False
        '
        'iAUX
        '
        Me.iAUX.Image = CType(resources.GetObject("iAUX.Image"), System.Drawing.Image)
        Me.iAUX.Location = New System.Drawing.Point(18, 55)
        Me.iAUX.Name = "iAUX"
        Me.iAUX.Size = New System.Drawing.Size(70, 75)
        Me.iAUX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iAUX.TabIndex = 25
        Me.iAUX.TabStop = False
        '
        'iPreviewND
        '
        Me.iPreviewND.Image = CType(resources.GetObject("iPreviewND.Image"), System.Drawing.Image)
        Me.iPreviewND.Location = New System.Drawing.Point(97, 55)
        Me.iPreviewND.Name = "iPreviewND"
        Me.iPreviewND.Size = New System.Drawing.Size(70, 75)
        Me.iPreviewND.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iPreviewND.TabIndex = 25
        Me.iPreviewND.TabStop = False
        '
        'i2
        '
        Me.i2.BackColor = System.Drawing.Color.Transparent
        Me.i2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.i2.Image = CType(resources.GetObject("i2.Image"), System.Drawing.Image)
        Me.i2.Location = New System.Drawing.Point(192, 67)
        Me.i2.Name = "i2"
        Me.i2.Size = New System.Drawing.Size(88, 21)
        Me.i2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i2.TabIndex = 3
        Me.i2.TabStop = False
        '
        'i1
        '
        Me.i1.BackColor = System.Drawing.Color.Transparent
        Me.i1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.i1.Image = CType(resources.GetObject("i1.Image"), System.Drawing.Image)
        Me.i1.Location = New System.Drawing.Point(192, 40)
        Me.i1.Name = "i1"
        Me.i1.Size = New System.Drawing.Size(88, 21)
        Me.i1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i1.TabIndex = 3
        Me.i1.TabStop = False
        '
        'i0
        '
        Me.i0.BackColor = System.Drawing.Color.Transparent
        Me.i0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.i0.Image = CType(resources.GetObject("i0.Image"), System.Drawing.Image)
        Me.i0.Location = New System.Drawing.Point(192, 13)
        Me.i0.Name = "i0"
        Me.i0.Size = New System.Drawing.Size(88, 21)
        Me.i0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i0.TabIndex = 3
        Me.i0.TabStop = False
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
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(216, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Imagenes disponibles"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(895, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'resultados
        '
        Me.resultados.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.resultados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.resultados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resultados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultados.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultados.ForeColor = System.Drawing.Color.Silver
        Me.resultados.FormattingEnabled = True
        Me.resultados.IntegralHeight = False
        Me.resultados.ItemHeight = 18
        Me.resultados.Location = New System.Drawing.Point(0, 0)
        Me.resultados.Name = "resultados"
        Me.resultados.Size = New System.Drawing.Size(333, 379)
        Me.resultados.TabIndex = 1
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Controls.Add(Me.estiloCaratula)
        Me.p4.Controls.Add(Me.bExacta)
        Me.p4.Controls.Add(Me.Label3)
        Me.p4.Controls.Add(Me.Label2)
        Me.p4.Controls.Add(Me.previewON)
        Me.p4.Controls.Add(Me.previewCaratula)
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(682, 46)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(266, 381)
        Me.p4.TabIndex = 24
        '
        'estiloCaratula
        '
        Me.estiloCaratula.BackColor = System.Drawing.Color.White
        Me.estiloCaratula.Cursor = System.Windows.Forms.Cursors.Hand
        Me.estiloCaratula.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.estiloCaratula.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.estiloCaratula.ForeColor = System.Drawing.Color.Black
        Me.estiloCaratula.FormattingEnabled = True
        Me.estiloCaratula.Location = New System.Drawing.Point(18, 27)
        Me.estiloCaratula.Name = "estiloCaratula"
        Me.estiloCaratula.Size = New System.Drawing.Size(230, 26)
        Me.estiloCaratula.TabIndex = 27
        '
        'bExacta
        '
        Me.bExacta.AutoSize = True
        Me.bExacta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bExacta.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bExacta.ForeColor = System.Drawing.Color.Silver
        Me.bExacta.Location = New System.Drawing.Point(20, 346)
        Me.bExacta.Name = "bExacta"
        Me.bExacta.Size = New System.Drawing.Size(154, 22)
        Me.bExacta.TabIndex = 26
        Me.bExacta.TabStop = False
        Me.bExacta.Text = "Búsqueda exacta"
        Me.bExacta.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Silver
        Me.Label3.Location = New System.Drawing.Point(17, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 18)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Vista previa"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(15, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 18)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Selecciona el estilo"
        '
        'previewON
        '
        Me.previewON.AutoSize = True
        Me.previewON.Checked = True
        Me.previewON.CheckState = System.Windows.Forms.CheckState.Checked
        Me.previewON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.previewON.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.previewON.ForeColor = System.Drawing.Color.Silver
        Me.previewON.Location = New System.Drawing.Point(20, 321)
        Me.previewON.Name = "previewON"
        Me.previewON.Size = New System.Drawing.Size(144, 22)
        Me.previewON.TabIndex = 25
        Me.previewON.TabStop = False
        Me.previewON.Text = "Ver vista previa"
        Me.previewON.UseVisualStyleBackColor = True
        '
        'previewCaratula
        '
        Me.previewCaratula.Image = CType(resources.GetObject("previewCaratula.Image"), System.Drawing.Image)
        Me.previewCaratula.Location = New System.Drawing.Point(18, 78)
        Me.previewCaratula.Name = "previewCaratula"
        Me.previewCaratula.Size = New System.Drawing.Size(230, 230)
        Me.previewCaratula.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.previewCaratula.TabIndex = 24
        Me.previewCaratula.TabStop = False
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 46)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(14, 381)
        Me.p3.TabIndex = 23
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Controls.Add(Me.AvisoNoRegistrado)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(0, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(948, 10)
        Me.p1.TabIndex = 22
        '
        'AvisoNoRegistrado
        '
        Me.AvisoNoRegistrado.BackgroundImage = CType(resources.GetObject("AvisoNoRegistrado.BackgroundImage"), System.Drawing.Image)
        Me.AvisoNoRegistrado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AvisoNoRegistrado.Controls.Add(Me.Label4)
        Me.AvisoNoRegistrado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AvisoNoRegistrado.Location = New System.Drawing.Point(0, 0)
        Me.AvisoNoRegistrado.Name = "AvisoNoRegistrado"
        Me.AvisoNoRegistrado.Size = New System.Drawing.Size(948, 10)
        Me.AvisoNoRegistrado.TabIndex = 0
        Me.AvisoNoRegistrado.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(20, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(529, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Programa NO registrado, solo podrás acceder a un estilo de carátulas."
        '
        'pcenter
        '
        Me.pcenter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pcenter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcenter.Controls.Add(Me.resultados)
        Me.pcenter.Controls.Add(Me.filtrados)
        Me.pcenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pcenter.Location = New System.Drawing.Point(14, 46)
        Me.pcenter.Name = "pcenter"
        Me.pcenter.Size = New System.Drawing.Size(668, 381)
        Me.pcenter.TabIndex = 25
        '
        'filtrados
        '
        Me.filtrados.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.filtrados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.filtrados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.filtrados.Dock = System.Windows.Forms.DockStyle.Right
        Me.filtrados.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filtrados.ForeColor = System.Drawing.Color.Silver
        Me.filtrados.FormattingEnabled = True
        Me.filtrados.IntegralHeight = False
        Me.filtrados.ItemHeight = 18
        Me.filtrados.Location = New System.Drawing.Point(333, 0)
        Me.filtrados.Name = "filtrados"
        Me.filtrados.Size = New System.Drawing.Size(333, 379)
        Me.filtrados.TabIndex = 21
        '
        'tip
        '
        Me.tip.ForeColor = System.Drawing.Color.Black
        Me.tip.ShowAlways = True
        Me.tip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tip.ToolTipTitle = "Ayuda adicional"
        '
        'paviso
        '
        Me.paviso.BackColor = System.Drawing.Color.Transparent
        Me.paviso.BackgroundImage = CType(resources.GetObject("paviso.BackgroundImage"), System.Drawing.Image)
        Me.paviso.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.paviso.Controls.Add(Me.aviso)
        Me.paviso.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.paviso.Location = New System.Drawing.Point(0, 427)
        Me.paviso.Name = "paviso"
        Me.paviso.Size = New System.Drawing.Size(948, 31)
        Me.paviso.TabIndex = 21
        '
        'disponibles
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(948, 544)
        Me.Controls.Add(Me.pcenter)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.paviso)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.pbuttons)
        Me.Controls.Add(Me.pmenu1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "disponibles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.pbuttons.ResumeLayout(False)
        Me.pbuttons.PerformLayout()
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        CType(Me.iAUX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPreviewND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p4.ResumeLayout(False)
        Me.p4.PerformLayout()
        CType(Me.previewCaratula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p1.ResumeLayout(False)
        Me.AvisoNoRegistrado.ResumeLayout(False)
        Me.AvisoNoRegistrado.PerformLayout()
        Me.pcenter.ResumeLayout(False)
        Me.paviso.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbuttons As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents busqueda As System.Windows.Forms.TextBox
    Friend WithEvents btnSeleccionar As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents resultados As System.Windows.Forms.ListBox
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents pcenter As System.Windows.Forms.Panel
    Friend WithEvents filtrados As System.Windows.Forms.ListBox
    Friend WithEvents aviso As System.Windows.Forms.Label
    Friend WithEvents tcontrol As System.Windows.Forms.Timer
    Friend WithEvents iPreviewND As System.Windows.Forms.PictureBox
    Friend WithEvents previewON As System.Windows.Forms.CheckBox
    Friend WithEvents previewCaratula As System.Windows.Forms.PictureBox
    Friend WithEvents iAUX As System.Windows.Forms.PictureBox
    Friend WithEvents bExacta As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents estiloCaratula As System.Windows.Forms.ComboBox
    Friend WithEvents AvisoNoRegistrado As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents tip As System.Windows.Forms.ToolTip
    Friend WithEvents i2 As System.Windows.Forms.PictureBox
    Friend WithEvents i1 As System.Windows.Forms.PictureBox
    Friend WithEvents i0 As System.Windows.Forms.PictureBox
    Friend WithEvents paviso As System.Windows.Forms.Panel
    Friend WithEvents btnRequest As System.Windows.Forms.Button
End Class
