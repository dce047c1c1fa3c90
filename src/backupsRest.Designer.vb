<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class backupsRest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(backupsRest))
        Me.p4 = New System.Windows.Forms.Panel()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.p3 = New System.Windows.Forms.Panel()
        Me.pmenu1 = New System.Windows.Forms.Panel()
        Me.titulo = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Panel()
        Me.phide = New System.Windows.Forms.Panel()
        Me.iND = New System.Windows.Forms.PictureBox()
        Me.iBtn1 = New System.Windows.Forms.PictureBox()
        Me.iBtn0 = New System.Windows.Forms.PictureBox()
        Me.icls0 = New System.Windows.Forms.Panel()
        Me.icls1 = New System.Windows.Forms.Panel()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.opc2 = New System.Windows.Forms.RadioButton()
        Me.opc1 = New System.Windows.Forms.RadioButton()
        Me.backupsDisponibles = New System.Windows.Forms.ListBox()
        Me.pdetalles = New System.Windows.Forms.Panel()
        Me.tam = New System.Windows.Forms.Label()
        Me.contP = New System.Windows.Forms.Label()
        Me.contJ = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        CType(Me.iND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iBtn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iBtn0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2.SuspendLayout()
        Me.pdetalles.SuspendLayout()
        Me.SuspendLayout()
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(486, 46)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(14, 262)
        Me.p4.TabIndex = 35
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(14, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(486, 10)
        Me.p1.TabIndex = 34
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 36)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(14, 272)
        Me.p3.TabIndex = 33
        '
        'pmenu1
        '
        Me.pmenu1.BackgroundImage = CType(resources.GetObject("pmenu1.BackgroundImage"), System.Drawing.Image)
        Me.pmenu1.Controls.Add(Me.titulo)
        Me.pmenu1.Controls.Add(Me.btnClose)
        Me.pmenu1.Controls.Add(Me.phide)
        Me.pmenu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pmenu1.Location = New System.Drawing.Point(0, 0)
        Me.pmenu1.Name = "pmenu1"
        Me.pmenu1.Size = New System.Drawing.Size(500, 36)
        Me.pmenu1.TabIndex = 32
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(344, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Restaurar una copia de seguridad.."
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(447, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.iND)
        Me.phide.Controls.Add(Me.iBtn1)
        Me.phide.Controls.Add(Me.iBtn0)
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(163, 3)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(191, 252)
        Me.phide.TabIndex = 22
        Me.phide.Visible = False
        '
        'iND
        '
        Me.iND.Image = CType(resources.GetObject("iND.Image"), System.Drawing.Image)
        Me.iND.Location = New System.Drawing.Point(18, 113)
        Me.iND.Name = "iND"
        Me.iND.Size = New System.Drawing.Size(107, 103)
        Me.iND.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iND.TabIndex = 34
        Me.iND.TabStop = False
        '
        'iBtn1
        '
        Me.iBtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iBtn1.Image = CType(resources.GetObject("iBtn1.Image"), System.Drawing.Image)
        Me.iBtn1.Location = New System.Drawing.Point(41, 55)
        Me.iBtn1.Name = "iBtn1"
        Me.iBtn1.Size = New System.Drawing.Size(160, 50)
        Me.iBtn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iBtn1.TabIndex = 4
        Me.iBtn1.TabStop = False
        '
        'iBtn0
        '
        Me.iBtn0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.iBtn0.Image = CType(resources.GetObject("iBtn0.Image"), System.Drawing.Image)
        Me.iBtn0.Location = New System.Drawing.Point(18, 55)
        Me.iBtn0.Name = "iBtn0"
        Me.iBtn0.Size = New System.Drawing.Size(160, 50)
        Me.iBtn0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iBtn0.TabIndex = 3
        Me.iBtn0.TabStop = False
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
        Me.p2.Controls.Add(Me.Button1)
        Me.p2.Controls.Add(Me.opc2)
        Me.p2.Controls.Add(Me.opc1)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(0, 308)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(500, 55)
        Me.p2.TabIndex = 36
        '
        'opc2
        '
        Me.opc2.AutoSize = True
        Me.opc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opc2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opc2.ForeColor = System.Drawing.Color.Black
        Me.opc2.Location = New System.Drawing.Point(182, 16)
        Me.opc2.Name = "opc2"
        Me.opc2.Size = New System.Drawing.Size(134, 20)
        Me.opc2.TabIndex = 30
        Me.opc2.Text = "Borrar selección"
        Me.opc2.UseVisualStyleBackColor = True
        '
        'opc1
        '
        Me.opc1.AutoSize = True
        Me.opc1.Checked = True
        Me.opc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opc1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opc1.ForeColor = System.Drawing.Color.Black
        Me.opc1.Location = New System.Drawing.Point(19, 16)
        Me.opc1.Name = "opc1"
        Me.opc1.Size = New System.Drawing.Size(157, 20)
        Me.opc1.TabIndex = 29
        Me.opc1.TabStop = True
        Me.opc1.Text = "Restaurar selección"
        Me.opc1.UseVisualStyleBackColor = True
        '
        'backupsDisponibles
        '
        Me.backupsDisponibles.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.backupsDisponibles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.backupsDisponibles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backupsDisponibles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.backupsDisponibles.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backupsDisponibles.ForeColor = System.Drawing.Color.Silver
        Me.backupsDisponibles.FormattingEnabled = True
        Me.backupsDisponibles.IntegralHeight = False
        Me.backupsDisponibles.ItemHeight = 18
        Me.backupsDisponibles.Location = New System.Drawing.Point(14, 46)
        Me.backupsDisponibles.Name = "backupsDisponibles"
        Me.backupsDisponibles.Size = New System.Drawing.Size(472, 201)
        Me.backupsDisponibles.TabIndex = 37
        '
        'pdetalles
        '
        Me.pdetalles.BackColor = System.Drawing.Color.Transparent
        Me.pdetalles.BackgroundImage = CType(resources.GetObject("pdetalles.BackgroundImage"), System.Drawing.Image)
        Me.pdetalles.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pdetalles.Controls.Add(Me.tam)
        Me.pdetalles.Controls.Add(Me.contP)
        Me.pdetalles.Controls.Add(Me.contJ)
        Me.pdetalles.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pdetalles.Location = New System.Drawing.Point(14, 247)
        Me.pdetalles.Name = "pdetalles"
        Me.pdetalles.Size = New System.Drawing.Size(472, 61)
        Me.pdetalles.TabIndex = 38
        '
        'tam
        '
        Me.tam.BackColor = System.Drawing.Color.Transparent
        Me.tam.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tam.ForeColor = System.Drawing.Color.Silver
        Me.tam.Location = New System.Drawing.Point(192, 32)
        Me.tam.Name = "tam"
        Me.tam.Size = New System.Drawing.Size(274, 18)
        Me.tam.TabIndex = 9
        Me.tam.Text = "Tamaño de la selección: 0 KB"
        Me.tam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'contP
        '
        Me.contP.BackColor = System.Drawing.Color.Transparent
        Me.contP.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contP.ForeColor = System.Drawing.Color.Silver
        Me.contP.Location = New System.Drawing.Point(6, 32)
        Me.contP.Name = "contP"
        Me.contP.Size = New System.Drawing.Size(180, 18)
        Me.contP.TabIndex = 9
        Me.contP.Text = "Programas: 0"
        '
        'contJ
        '
        Me.contJ.AutoSize = True
        Me.contJ.BackColor = System.Drawing.Color.Transparent
        Me.contJ.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contJ.ForeColor = System.Drawing.Color.Silver
        Me.contJ.Location = New System.Drawing.Point(6, 13)
        Me.contJ.Name = "contJ"
        Me.contJ.Size = New System.Drawing.Size(65, 14)
        Me.contJ.TabIndex = 9
        Me.contJ.Text = "Juegos: 0"
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(335, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 40)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "Aceptar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'backupsRest
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(500, 363)
        Me.Controls.Add(Me.backupsDisponibles)
        Me.Controls.Add(Me.pdetalles)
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
        Me.Name = "backupsRest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        Me.phide.PerformLayout()
        CType(Me.iND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iBtn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iBtn0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.pdetalles.ResumeLayout(False)
        Me.pdetalles.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents iND As System.Windows.Forms.PictureBox
    Friend WithEvents iBtn1 As System.Windows.Forms.PictureBox
    Friend WithEvents iBtn0 As System.Windows.Forms.PictureBox
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents opc2 As System.Windows.Forms.RadioButton
    Friend WithEvents opc1 As System.Windows.Forms.RadioButton
    Friend WithEvents backupsDisponibles As System.Windows.Forms.ListBox
    Friend WithEvents pdetalles As System.Windows.Forms.Panel
    Friend WithEvents contP As System.Windows.Forms.Label
    Friend WithEvents contJ As System.Windows.Forms.Label
    Friend WithEvents tam As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
