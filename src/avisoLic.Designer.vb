<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class avisoLic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(avisoLic))
        Me.pmenu1 = New System.Windows.Forms.Panel()
        Me.phide = New System.Windows.Forms.Panel()
        Me.icls0 = New System.Windows.Forms.Panel()
        Me.icls1 = New System.Windows.Forms.Panel()
        Me.titulo = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Panel()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.fondo = New System.Windows.Forms.PictureBox()
        Me.pnews = New System.Windows.Forms.Panel()
        Me.tarifas = New System.Windows.Forms.PictureBox()
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        Me.p2.SuspendLayout()
        CType(Me.fondo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnews.SuspendLayout()
        CType(Me.tarifas, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pmenu1.Size = New System.Drawing.Size(985, 36)
        Me.pmenu1.TabIndex = 16
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(281, 12)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(143, 55)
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
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(229, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Bienvenido a Prometeo"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(932, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImage = CType(resources.GetObject("p2.BackgroundImage"), System.Drawing.Image)
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p2.Controls.Add(Me.btn1)
        Me.p2.Controls.Add(Me.btn2)
        Me.p2.Controls.Add(Me.btn3)
        Me.p2.Controls.Add(Me.btn4)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(0, 637)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(985, 63)
        Me.p2.TabIndex = 18
        '
        'btn1
        '
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.Black
        Me.btn1.Image = CType(resources.GetObject("btn1.Image"), System.Drawing.Image)
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1.Location = New System.Drawing.Point(16, 10)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(176, 40)
        Me.btn1.TabIndex = 31
        Me.btn1.Text = "      Comprar licencia"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn2.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.Black
        Me.btn2.Image = CType(resources.GetObject("btn2.Image"), System.Drawing.Image)
        Me.btn2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn2.Location = New System.Drawing.Point(198, 10)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(205, 40)
        Me.btn2.TabIndex = 31
        Me.btn2.Text = "     Código preactivación"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.ForeColor = System.Drawing.Color.Black
        Me.btn3.Image = CType(resources.GetObject("btn3.Image"), System.Drawing.Image)
        Me.btn3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn3.Location = New System.Drawing.Point(409, 10)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(191, 40)
        Me.btn3.TabIndex = 31
        Me.btn3.Text = "    Activar Programa"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn4.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.ForeColor = System.Drawing.Color.Black
        Me.btn4.Image = CType(resources.GetObject("btn4.Image"), System.Drawing.Image)
        Me.btn4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn4.Location = New System.Drawing.Point(816, 10)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(150, 40)
        Me.btn4.TabIndex = 30
        Me.btn4.Text = "Aceptar"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'fondo
        '
        Me.fondo.BackgroundImage = CType(resources.GetObject("fondo.BackgroundImage"), System.Drawing.Image)
        Me.fondo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.fondo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fondo.Location = New System.Drawing.Point(0, 36)
        Me.fondo.Name = "fondo"
        Me.fondo.Size = New System.Drawing.Size(985, 601)
        Me.fondo.TabIndex = 22
        Me.fondo.TabStop = False
        '
        'pnews
        '
        Me.pnews.Controls.Add(Me.tarifas)
        Me.pnews.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnews.Location = New System.Drawing.Point(800, 36)
        Me.pnews.Name = "pnews"
        Me.pnews.Size = New System.Drawing.Size(185, 601)
        Me.pnews.TabIndex = 23
        '
        'tarifas
        '
        Me.tarifas.Cursor = System.Windows.Forms.Cursors.Help
        Me.tarifas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tarifas.Location = New System.Drawing.Point(0, 0)
        Me.tarifas.Name = "tarifas"
        Me.tarifas.Size = New System.Drawing.Size(185, 601)
        Me.tarifas.TabIndex = 0
        Me.tarifas.TabStop = False
        '
        'avisoLic
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(985, 700)
        Me.Controls.Add(Me.pnews)
        Me.Controls.Add(Me.fondo)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.pmenu1)
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Silver
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(985, 700)
        Me.MinimumSize = New System.Drawing.Size(800, 700)
        Me.Name = "avisoLic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        Me.p2.ResumeLayout(False)
        CType(Me.fondo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnews.ResumeLayout(False)
        CType(Me.tarifas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents fondo As System.Windows.Forms.PictureBox
    Friend WithEvents pnews As System.Windows.Forms.Panel
    Friend WithEvents tarifas As System.Windows.Forms.PictureBox
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
End Class
