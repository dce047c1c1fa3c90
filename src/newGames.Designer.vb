<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newGames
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newGames))
        Me.pmenu1 = New System.Windows.Forms.Panel()
        Me.titulo = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Panel()
        Me.phide = New System.Windows.Forms.Panel()
        Me.listaG = New System.Windows.Forms.ListBox()
        Me.listaI = New System.Windows.Forms.ListBox()
        Me.listaF = New System.Windows.Forms.ListBox()
        Me.imin0 = New System.Windows.Forms.Panel()
        Me.imin1 = New System.Windows.Forms.Panel()
        Me.imax0 = New System.Windows.Forms.Panel()
        Me.imax1 = New System.Windows.Forms.Panel()
        Me.icls0 = New System.Windows.Forms.Panel()
        Me.icls1 = New System.Windows.Forms.Panel()
        Me.pbordedown = New System.Windows.Forms.Panel()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.LinkLabel()
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.pjuegos = New System.Windows.Forms.Panel()
        Me.listaN = New System.Windows.Forms.ListBox()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.p3 = New System.Windows.Forms.Panel()
        Me.p4 = New System.Windows.Forms.Panel()
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        Me.pbordedown.SuspendLayout()
        Me.pjuegos.SuspendLayout()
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
        Me.pmenu1.Size = New System.Drawing.Size(388, 36)
        Me.pmenu1.TabIndex = 4
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(153, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Nuevos Juegos"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(335, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.listaG)
        Me.phide.Controls.Add(Me.listaI)
        Me.phide.Controls.Add(Me.listaF)
        Me.phide.Controls.Add(Me.imin0)
        Me.phide.Controls.Add(Me.imin1)
        Me.phide.Controls.Add(Me.imax0)
        Me.phide.Controls.Add(Me.imax1)
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(196, 12)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(133, 134)
        Me.phide.TabIndex = 8
        Me.phide.Visible = False
        '
        'listaG
        '
        Me.listaG.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.listaG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listaG.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaG.ForeColor = System.Drawing.Color.Silver
        Me.listaG.FormattingEnabled = True
        Me.listaG.IntegralHeight = False
        Me.listaG.ItemHeight = 18
        Me.listaG.Location = New System.Drawing.Point(14, 103)
        Me.listaG.Name = "listaG"
        Me.listaG.Size = New System.Drawing.Size(113, 18)
        Me.listaG.TabIndex = 3
        '
        'listaI
        '
        Me.listaI.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.listaI.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listaI.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaI.ForeColor = System.Drawing.Color.Silver
        Me.listaI.FormattingEnabled = True
        Me.listaI.IntegralHeight = False
        Me.listaI.ItemHeight = 18
        Me.listaI.Location = New System.Drawing.Point(14, 79)
        Me.listaI.Name = "listaI"
        Me.listaI.Size = New System.Drawing.Size(113, 18)
        Me.listaI.TabIndex = 3
        '
        'listaF
        '
        Me.listaF.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.listaF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listaF.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaF.ForeColor = System.Drawing.Color.Silver
        Me.listaF.FormattingEnabled = True
        Me.listaF.IntegralHeight = False
        Me.listaF.ItemHeight = 18
        Me.listaF.Location = New System.Drawing.Point(14, 55)
        Me.listaF.Name = "listaF"
        Me.listaF.Size = New System.Drawing.Size(113, 18)
        Me.listaF.TabIndex = 3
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
        'pbordedown
        '
        Me.pbordedown.BackColor = System.Drawing.Color.Transparent
        Me.pbordedown.BackgroundImage = CType(resources.GetObject("pbordedown.BackgroundImage"), System.Drawing.Image)
        Me.pbordedown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbordedown.Controls.Add(Me.btnAceptar)
        Me.pbordedown.Controls.Add(Me.btnAdd)
        Me.pbordedown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbordedown.Location = New System.Drawing.Point(0, 391)
        Me.pbordedown.Name = "pbordedown"
        Me.pbordedown.Size = New System.Drawing.Size(388, 58)
        Me.pbordedown.TabIndex = 8
        '
        'btnAceptar
        '
        Me.btnAceptar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptar.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.ForeColor = System.Drawing.Color.Black
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAceptar.Location = New System.Drawing.Point(223, 8)
        Me.btnAceptar.MaximumSize = New System.Drawing.Size(150, 40)
        Me.btnAceptar.MinimumSize = New System.Drawing.Size(150, 40)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(150, 40)
        Me.btnAceptar.TabIndex = 28
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.ActiveLinkColor = System.Drawing.Color.White
        Me.btnAdd.AutoSize = True
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.btnAdd.LinkColor = System.Drawing.Color.Silver
        Me.btnAdd.Location = New System.Drawing.Point(20, 18)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(134, 18)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.TabStop = True
        Me.btnAdd.Text = "Añadir un juego.."
        Me.btnAdd.VisitedLinkColor = System.Drawing.Color.White
        '
        'tcontrol
        '
        '
        'pjuegos
        '
        Me.pjuegos.BackColor = System.Drawing.Color.Transparent
        Me.pjuegos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pjuegos.Controls.Add(Me.listaN)
        Me.pjuegos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pjuegos.Location = New System.Drawing.Point(10, 46)
        Me.pjuegos.Name = "pjuegos"
        Me.pjuegos.Size = New System.Drawing.Size(368, 335)
        Me.pjuegos.TabIndex = 9
        '
        'listaN
        '
        Me.listaN.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.listaN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listaN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listaN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listaN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listaN.ForeColor = System.Drawing.Color.Silver
        Me.listaN.FormattingEnabled = True
        Me.listaN.IntegralHeight = False
        Me.listaN.ItemHeight = 18
        Me.listaN.Location = New System.Drawing.Point(0, 0)
        Me.listaN.Name = "listaN"
        Me.listaN.Size = New System.Drawing.Size(366, 333)
        Me.listaN.TabIndex = 1
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(0, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(388, 10)
        Me.p1.TabIndex = 0
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(0, 381)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(388, 10)
        Me.p2.TabIndex = 0
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 46)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(10, 335)
        Me.p3.TabIndex = 0
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(378, 46)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(10, 335)
        Me.p4.TabIndex = 10
        '
        'newGames
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(388, 449)
        Me.Controls.Add(Me.pjuegos)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.pbordedown)
        Me.Controls.Add(Me.pmenu1)
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "newGames"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        Me.pbordedown.ResumeLayout(False)
        Me.pbordedown.PerformLayout()
        Me.pjuegos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents imin0 As System.Windows.Forms.Panel
    Friend WithEvents imin1 As System.Windows.Forms.Panel
    Friend WithEvents imax0 As System.Windows.Forms.Panel
    Friend WithEvents imax1 As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents pbordedown As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.LinkLabel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents tcontrol As System.Windows.Forms.Timer
    Friend WithEvents pjuegos As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents listaN As System.Windows.Forms.ListBox
    Friend WithEvents listaI As System.Windows.Forms.ListBox
    Friend WithEvents listaF As System.Windows.Forms.ListBox
    Friend WithEvents listaG As System.Windows.Forms.ListBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
End Class
