<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class freeGames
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(freeGames))
        Me.titulo = New System.Windows.Forms.Label
        Me.pmenu1 = New System.Windows.Forms.Panel
        Me.phide = New System.Windows.Forms.Panel
        Me.icls0 = New System.Windows.Forms.Panel
        Me.icls1 = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Panel
        Me.p2 = New System.Windows.Forms.Panel
        Me.imagenCargada = New System.Windows.Forms.PictureBox
        Me.p1 = New System.Windows.Forms.Panel
        Me.p4 = New System.Windows.Forms.Panel
        Me.p3 = New System.Windows.Forms.Panel
        Me.VisorParrilla = New Prometeo.parrilla
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        CType(Me.imagenCargada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(283, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Prometeo - Juegos Gratuitos"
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
        Me.pmenu1.Size = New System.Drawing.Size(890, 36)
        Me.pmenu1.TabIndex = 26
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(315, 12)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(146, 63)
        Me.phide.TabIndex = 19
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
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(837, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImage = CType(resources.GetObject("p2.BackgroundImage"), System.Drawing.Image)
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(14, 519)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(862, 10)
        Me.p2.TabIndex = 28
        '
        'imagenCargada
        '
        Me.imagenCargada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.imagenCargada.Location = New System.Drawing.Point(14, 46)
        Me.imagenCargada.Name = "imagenCargada"
        Me.imagenCargada.Size = New System.Drawing.Size(862, 483)
        Me.imagenCargada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imagenCargada.TabIndex = 29
        Me.imagenCargada.TabStop = False
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(14, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(862, 10)
        Me.p1.TabIndex = 25
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(876, 36)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(14, 493)
        Me.p4.TabIndex = 27
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 36)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(14, 493)
        Me.p3.TabIndex = 24
        '
        'VisorParrilla
        '
        Me.VisorParrilla.AutoScroll = True
        Me.VisorParrilla.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.VisorParrilla.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.VisorParrilla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.VisorParrilla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VisorParrilla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VisorParrilla.Location = New System.Drawing.Point(14, 46)
        Me.VisorParrilla.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.VisorParrilla.Name = "VisorParrilla"
        Me.VisorParrilla.Size = New System.Drawing.Size(862, 473)
        Me.VisorParrilla.TabIndex = 30
        Me.VisorParrilla.Tag = "galeria"
        '
        'freeGames
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(890, 529)
        Me.Controls.Add(Me.VisorParrilla)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.imagenCargada)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.pmenu1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "freeGames"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "freeGames"
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        CType(Me.imagenCargada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents imagenCargada As System.Windows.Forms.PictureBox
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents VisorParrilla As Prometeo.parrilla
End Class
