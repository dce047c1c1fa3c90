<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class buscadorJuegosSteam
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(buscadorJuegosSteam))
        Me.lista_juegos = New System.Windows.Forms.ListBox
        Me.lista_ejecutables = New System.Windows.Forms.ListBox
        Me.lista_paths = New System.Windows.Forms.ListBox
        Me.p4 = New System.Windows.Forms.Panel
        Me.p1 = New System.Windows.Forms.Panel
        Me.p3 = New System.Windows.Forms.Panel
        Me.pmenu1 = New System.Windows.Forms.Panel
        Me.titulo = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Panel
        Me.phide = New System.Windows.Forms.Panel
        Me.icls0 = New System.Windows.Forms.Panel
        Me.icls1 = New System.Windows.Forms.Panel
        Me.p2 = New System.Windows.Forms.Panel
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.aviso_procesando = New System.Windows.Forms.PictureBox
        Me.pJuegos = New System.Windows.Forms.Panel
        Me.pExes = New System.Windows.Forms.Panel
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        Me.p2.SuspendLayout()
        CType(Me.aviso_procesando, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pJuegos.SuspendLayout()
        Me.pExes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lista_juegos
        '
        Me.lista_juegos.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.lista_juegos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lista_juegos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lista_juegos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lista_juegos.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lista_juegos.ForeColor = System.Drawing.Color.Silver
        Me.lista_juegos.FormattingEnabled = True
        Me.lista_juegos.IntegralHeight = False
        Me.lista_juegos.ItemHeight = 18
        Me.lista_juegos.Location = New System.Drawing.Point(0, 0)
        Me.lista_juegos.Name = "lista_juegos"
        Me.lista_juegos.Size = New System.Drawing.Size(455, 343)
        Me.lista_juegos.Sorted = True
        Me.lista_juegos.TabIndex = 0
        '
        'lista_ejecutables
        '
        Me.lista_ejecutables.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.lista_ejecutables.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lista_ejecutables.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lista_ejecutables.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lista_ejecutables.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lista_ejecutables.ForeColor = System.Drawing.Color.Silver
        Me.lista_ejecutables.FormattingEnabled = True
        Me.lista_ejecutables.IntegralHeight = False
        Me.lista_ejecutables.ItemHeight = 18
        Me.lista_ejecutables.Location = New System.Drawing.Point(0, 0)
        Me.lista_ejecutables.Name = "lista_ejecutables"
        Me.lista_ejecutables.Size = New System.Drawing.Size(390, 343)
        Me.lista_ejecutables.TabIndex = 1
        '
        'lista_paths
        '
        Me.lista_paths.BackColor = System.Drawing.Color.Navy
        Me.lista_paths.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lista_paths.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lista_paths.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lista_paths.ForeColor = System.Drawing.Color.Silver
        Me.lista_paths.FormattingEnabled = True
        Me.lista_paths.IntegralHeight = False
        Me.lista_paths.ItemHeight = 18
        Me.lista_paths.Location = New System.Drawing.Point(136, 3)
        Me.lista_paths.Name = "lista_paths"
        Me.lista_paths.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lista_paths.Size = New System.Drawing.Size(99, 21)
        Me.lista_paths.TabIndex = 5
        Me.lista_paths.Visible = False
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(863, 46)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(14, 345)
        Me.p4.TabIndex = 25
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(14, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(863, 10)
        Me.p1.TabIndex = 24
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 36)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(14, 355)
        Me.p3.TabIndex = 23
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
        Me.pmenu1.Size = New System.Drawing.Size(877, 36)
        Me.pmenu1.TabIndex = 22
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(252, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Lista de juegos de Steam"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(824, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Controls.Add(Me.lista_paths)
        Me.phide.Location = New System.Drawing.Point(303, 12)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(263, 59)
        Me.phide.TabIndex = 22
        Me.phide.Visible = False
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
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImage = CType(resources.GetObject("p2.BackgroundImage"), System.Drawing.Image)
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p2.Controls.Add(Me.btnAceptar)
        Me.p2.Controls.Add(Me.aviso_procesando)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(0, 391)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(877, 63)
        Me.p2.TabIndex = 31
        '
        'btnAceptar
        '
        Me.btnAceptar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptar.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.ForeColor = System.Drawing.Color.Black
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAceptar.Location = New System.Drawing.Point(362, 10)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(150, 40)
        Me.btnAceptar.TabIndex = 32
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'aviso_procesando
        '
        Me.aviso_procesando.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aviso_procesando.Image = CType(resources.GetObject("aviso_procesando.Image"), System.Drawing.Image)
        Me.aviso_procesando.Location = New System.Drawing.Point(358, 5)
        Me.aviso_procesando.Name = "aviso_procesando"
        Me.aviso_procesando.Size = New System.Drawing.Size(160, 50)
        Me.aviso_procesando.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.aviso_procesando.TabIndex = 30
        Me.aviso_procesando.TabStop = False
        Me.aviso_procesando.Visible = False
        '
        'pJuegos
        '
        Me.pJuegos.BackColor = System.Drawing.Color.Transparent
        Me.pJuegos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pJuegos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pJuegos.Controls.Add(Me.lista_juegos)
        Me.pJuegos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pJuegos.Location = New System.Drawing.Point(14, 46)
        Me.pJuegos.Name = "pJuegos"
        Me.pJuegos.Size = New System.Drawing.Size(457, 345)
        Me.pJuegos.TabIndex = 32
        '
        'pExes
        '
        Me.pExes.BackColor = System.Drawing.Color.Transparent
        Me.pExes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pExes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pExes.Controls.Add(Me.lista_ejecutables)
        Me.pExes.Dock = System.Windows.Forms.DockStyle.Right
        Me.pExes.Location = New System.Drawing.Point(471, 46)
        Me.pExes.Name = "pExes"
        Me.pExes.Size = New System.Drawing.Size(392, 345)
        Me.pExes.TabIndex = 33
        Me.pExes.Visible = False
        '
        'buscadorJuegosSteam
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(877, 454)
        Me.Controls.Add(Me.pJuegos)
        Me.Controls.Add(Me.pExes)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.pmenu1)
        Me.Controls.Add(Me.p2)
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "buscadorJuegosSteam"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        CType(Me.aviso_procesando, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pJuegos.ResumeLayout(False)
        Me.pExes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lista_juegos As System.Windows.Forms.ListBox
    Friend WithEvents lista_ejecutables As System.Windows.Forms.ListBox
    Friend WithEvents lista_paths As System.Windows.Forms.ListBox
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents pJuegos As System.Windows.Forms.Panel
    Friend WithEvents pExes As System.Windows.Forms.Panel
    Friend WithEvents aviso_procesando As System.Windows.Forms.PictureBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
End Class
