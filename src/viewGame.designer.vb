<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class viewGame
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(viewGame))
        Me.pmenu1 = New System.Windows.Forms.Panel
        Me.phide = New System.Windows.Forms.Panel
        Me.isombraFicha = New System.Windows.Forms.PictureBox
        Me.imin0 = New System.Windows.Forms.Panel
        Me.imin1 = New System.Windows.Forms.Panel
        Me.imax0 = New System.Windows.Forms.Panel
        Me.imax1 = New System.Windows.Forms.Panel
        Me.icls0 = New System.Windows.Forms.Panel
        Me.icls1 = New System.Windows.Forms.Panel
        Me.titulo = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Panel
        Me.pfichatextura = New System.Windows.Forms.Panel
        Me.pfichacapasuperior = New System.Windows.Forms.Panel
        Me.icoSteam = New System.Windows.Forms.PictureBox
        Me.btnConfig = New System.Windows.Forms.PictureBox
        Me.poster = New System.Windows.Forms.PictureBox
        Me.p4 = New System.Windows.Forms.Panel
        Me.p1 = New System.Windows.Forms.Panel
        Me.p3 = New System.Windows.Forms.Panel
        Me.p2 = New System.Windows.Forms.Panel
        Me.btnPlay = New System.Windows.Forms.Button
        Me.tiempoUSO = New System.Windows.Forms.Label
        Me.launcher2 = New System.Windows.Forms.RadioButton
        Me.launcher1 = New System.Windows.Forms.RadioButton
        Me.tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.p5 = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        CType(Me.isombraFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pfichatextura.SuspendLayout()
        Me.pfichacapasuperior.SuspendLayout()
        CType(Me.icoSteam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.pmenu1.Size = New System.Drawing.Size(708, 36)
        Me.pmenu1.TabIndex = 4
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.isombraFicha)
        Me.phide.Controls.Add(Me.imin0)
        Me.phide.Controls.Add(Me.imin1)
        Me.phide.Controls.Add(Me.imax0)
        Me.phide.Controls.Add(Me.imax1)
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(227, 7)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(365, 58)
        Me.phide.TabIndex = 7
        Me.phide.Visible = False
        '
        'isombraFicha
        '
        Me.isombraFicha.BackColor = System.Drawing.Color.Transparent
        Me.isombraFicha.BackgroundImage = CType(resources.GetObject("isombraFicha.BackgroundImage"), System.Drawing.Image)
        Me.isombraFicha.Image = CType(resources.GetObject("isombraFicha.Image"), System.Drawing.Image)
        Me.isombraFicha.Location = New System.Drawing.Point(285, 13)
        Me.isombraFicha.Name = "isombraFicha"
        Me.isombraFicha.Size = New System.Drawing.Size(63, 19)
        Me.isombraFicha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.isombraFicha.TabIndex = 7
        Me.isombraFicha.TabStop = False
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
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(194, 23)
        Me.titulo.TabIndex = 10
        Me.titulo.Text = "Juego seleccionado"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(655, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'pfichatextura
        '
        Me.pfichatextura.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.pfichatextura.BackgroundImage = CType(resources.GetObject("pfichatextura.BackgroundImage"), System.Drawing.Image)
        Me.pfichatextura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pfichatextura.Controls.Add(Me.pfichacapasuperior)
        Me.pfichatextura.Dock = System.Windows.Forms.DockStyle.Left
        Me.pfichatextura.Location = New System.Drawing.Point(14, 46)
        Me.pfichatextura.MaximumSize = New System.Drawing.Size(672, 587)
        Me.pfichatextura.MinimumSize = New System.Drawing.Size(672, 587)
        Me.pfichatextura.Name = "pfichatextura"
        Me.pfichatextura.Size = New System.Drawing.Size(672, 587)
        Me.pfichatextura.TabIndex = 11
        '
        'pfichacapasuperior
        '
        Me.pfichacapasuperior.BackColor = System.Drawing.Color.Transparent
        Me.pfichacapasuperior.BackgroundImage = CType(resources.GetObject("pfichacapasuperior.BackgroundImage"), System.Drawing.Image)
        Me.pfichacapasuperior.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pfichacapasuperior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pfichacapasuperior.Controls.Add(Me.icoSteam)
        Me.pfichacapasuperior.Controls.Add(Me.btnConfig)
        Me.pfichacapasuperior.Controls.Add(Me.poster)
        Me.pfichacapasuperior.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pfichacapasuperior.Location = New System.Drawing.Point(0, 0)
        Me.pfichacapasuperior.MaximumSize = New System.Drawing.Size(670, 585)
        Me.pfichacapasuperior.MinimumSize = New System.Drawing.Size(670, 585)
        Me.pfichacapasuperior.Name = "pfichacapasuperior"
        Me.pfichacapasuperior.Size = New System.Drawing.Size(670, 585)
        Me.pfichacapasuperior.TabIndex = 11
        '
        'icoSteam
        '
        Me.icoSteam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.icoSteam.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoSteam.Image = CType(resources.GetObject("icoSteam.Image"), System.Drawing.Image)
        Me.icoSteam.Location = New System.Drawing.Point(573, 495)
        Me.icoSteam.Name = "icoSteam"
        Me.icoSteam.Size = New System.Drawing.Size(64, 64)
        Me.icoSteam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoSteam.TabIndex = 9
        Me.icoSteam.TabStop = False
        Me.icoSteam.Visible = False
        '
        'btnConfig
        '
        Me.btnConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConfig.Image = CType(resources.GetObject("btnConfig.Image"), System.Drawing.Image)
        Me.btnConfig.Location = New System.Drawing.Point(603, 30)
        Me.btnConfig.Name = "btnConfig"
        Me.btnConfig.Size = New System.Drawing.Size(32, 32)
        Me.btnConfig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnConfig.TabIndex = 9
        Me.btnConfig.TabStop = False
        Me.tip.SetToolTip(Me.btnConfig, "Configurar ficha")
        '
        'poster
        '
        Me.poster.BackColor = System.Drawing.Color.Transparent
        Me.poster.Location = New System.Drawing.Point(58, 39)
        Me.poster.Name = "poster"
        Me.poster.Size = New System.Drawing.Size(505, 505)
        Me.poster.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.poster.TabIndex = 0
        Me.poster.TabStop = False
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(694, 46)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(14, 654)
        Me.p4.TabIndex = 20
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(14, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(694, 10)
        Me.p1.TabIndex = 19
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 36)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(14, 664)
        Me.p3.TabIndex = 18
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImage = CType(resources.GetObject("p2.BackgroundImage"), System.Drawing.Image)
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Controls.Add(Me.btnPlay)
        Me.p2.Controls.Add(Me.tiempoUSO)
        Me.p2.Controls.Add(Me.launcher2)
        Me.p2.Controls.Add(Me.launcher1)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(14, 633)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(680, 67)
        Me.p2.TabIndex = 21
        '
        'btnPlay
        '
        Me.btnPlay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPlay.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlay.ForeColor = System.Drawing.Color.Black
        Me.btnPlay.Image = CType(resources.GetObject("btnPlay.Image"), System.Drawing.Image)
        Me.btnPlay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPlay.Location = New System.Drawing.Point(253, 13)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(174, 40)
        Me.btnPlay.TabIndex = 29
        Me.btnPlay.Text = "Ejecutar"
        Me.btnPlay.UseVisualStyleBackColor = True
        '
        'tiempoUSO
        '
        Me.tiempoUSO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tiempoUSO.BackColor = System.Drawing.Color.Transparent
        Me.tiempoUSO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiempoUSO.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiempoUSO.ForeColor = System.Drawing.Color.Silver
        Me.tiempoUSO.Location = New System.Drawing.Point(481, 13)
        Me.tiempoUSO.Name = "tiempoUSO"
        Me.tiempoUSO.Size = New System.Drawing.Size(182, 41)
        Me.tiempoUSO.TabIndex = 11
        Me.tiempoUSO.Text = "Tiempo de Uso" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HH:MM:SS"
        Me.tiempoUSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.tiempoUSO, "Haz clic aquí para acceder a las" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "estadísticas del programa.")
        Me.tiempoUSO.Visible = False
        '
        'launcher2
        '
        Me.launcher2.AutoSize = True
        Me.launcher2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.launcher2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.launcher2.ForeColor = System.Drawing.Color.Silver
        Me.launcher2.Location = New System.Drawing.Point(18, 33)
        Me.launcher2.Name = "launcher2"
        Me.launcher2.Size = New System.Drawing.Size(161, 20)
        Me.launcher2.TabIndex = 9
        Me.launcher2.Text = "Modo compatibilidad"
        Me.launcher2.UseVisualStyleBackColor = True
        '
        'launcher1
        '
        Me.launcher1.AutoSize = True
        Me.launcher1.Checked = True
        Me.launcher1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.launcher1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.launcher1.ForeColor = System.Drawing.Color.Silver
        Me.launcher1.Location = New System.Drawing.Point(18, 13)
        Me.launcher1.Name = "launcher1"
        Me.launcher1.Size = New System.Drawing.Size(153, 20)
        Me.launcher1.TabIndex = 9
        Me.launcher1.TabStop = True
        Me.launcher1.Text = "Ejecución estándar"
        Me.launcher1.UseVisualStyleBackColor = True
        '
        'tip
        '
        Me.tip.ForeColor = System.Drawing.Color.Black
        Me.tip.ShowAlways = True
        Me.tip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tip.ToolTipTitle = "Ayuda adicional"
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.Color.Transparent
        Me.p5.BackgroundImage = CType(resources.GetObject("p5.BackgroundImage"), System.Drawing.Image)
        Me.p5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p5.Dock = System.Windows.Forms.DockStyle.Left
        Me.p5.Location = New System.Drawing.Point(686, 46)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(8, 587)
        Me.p5.TabIndex = 22
        '
        'ToolTip1
        '
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Ayuda adicional"
        '
        'viewGame
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(708, 700)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.pfichatextura)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.pmenu1)
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1000, 700)
        Me.MinimumSize = New System.Drawing.Size(708, 700)
        Me.Name = "viewGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        CType(Me.isombraFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pfichatextura.ResumeLayout(False)
        Me.pfichacapasuperior.ResumeLayout(False)
        Me.pfichacapasuperior.PerformLayout()
        CType(Me.icoSteam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents isombraFicha As System.Windows.Forms.PictureBox
    Friend WithEvents imin0 As System.Windows.Forms.Panel
    Friend WithEvents imin1 As System.Windows.Forms.Panel
    Friend WithEvents imax0 As System.Windows.Forms.Panel
    Friend WithEvents imax1 As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents pfichatextura As System.Windows.Forms.Panel
    Friend WithEvents pfichacapasuperior As System.Windows.Forms.Panel
    Friend WithEvents btnConfig As System.Windows.Forms.PictureBox
    Friend WithEvents poster As System.Windows.Forms.PictureBox
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents tip As System.Windows.Forms.ToolTip
    Friend WithEvents icoSteam As System.Windows.Forms.PictureBox
    Friend WithEvents p5 As System.Windows.Forms.Panel
    Friend WithEvents launcher2 As System.Windows.Forms.RadioButton
    Friend WithEvents launcher1 As System.Windows.Forms.RadioButton
    Friend WithEvents tiempoUSO As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnPlay As System.Windows.Forms.Button
End Class
