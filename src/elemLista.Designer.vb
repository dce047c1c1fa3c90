<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class elemLista
    Inherits System.Windows.Forms.UserControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(elemLista))
        Me.img = New System.Windows.Forms.PictureBox()
        Me.tituloElem = New System.Windows.Forms.Label()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.phide = New System.Windows.Forms.Panel()
        Me.i2 = New System.Windows.Forms.PictureBox()
        Me.i1 = New System.Windows.Forms.PictureBox()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.genElem = New System.Windows.Forms.Label()
        Me.pl = New System.Windows.Forms.Panel()
        Me.pr = New System.Windows.Forms.Panel()
        CType(Me.img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1.SuspendLayout()
        Me.phide.SuspendLayout()
        CType(Me.i2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2.SuspendLayout()
        Me.SuspendLayout()
        '
        'img
        '
        Me.img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.img.Dock = System.Windows.Forms.DockStyle.Fill
        Me.img.Location = New System.Drawing.Point(0, 0)
        Me.img.Name = "img"
        Me.img.Size = New System.Drawing.Size(78, 89)
        Me.img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img.TabIndex = 0
        Me.img.TabStop = False
        '
        'tituloElem
        '
        Me.tituloElem.BackColor = System.Drawing.Color.Transparent
        Me.tituloElem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tituloElem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tituloElem.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tituloElem.ForeColor = System.Drawing.Color.Silver
        Me.tituloElem.Location = New System.Drawing.Point(10, 0)
        Me.tituloElem.Name = "tituloElem"
        Me.tituloElem.Size = New System.Drawing.Size(356, 89)
        Me.tituloElem.TabIndex = 1
        Me.tituloElem.Text = "Titulo del Juego"
        Me.tituloElem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Controls.Add(Me.phide)
        Me.p1.Controls.Add(Me.img)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Left
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(78, 89)
        Me.p1.TabIndex = 2
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.i2)
        Me.phide.Controls.Add(Me.i1)
        Me.phide.Location = New System.Drawing.Point(10, 3)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(20, 44)
        Me.phide.TabIndex = 8
        Me.phide.Visible = False
        '
        'i2
        '
        Me.i2.BackColor = System.Drawing.Color.Transparent
        Me.i2.Image = CType(resources.GetObject("i2.Image"), System.Drawing.Image)
        Me.i2.Location = New System.Drawing.Point(3, 22)
        Me.i2.Name = "i2"
        Me.i2.Size = New System.Drawing.Size(44, 19)
        Me.i2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i2.TabIndex = 5
        Me.i2.TabStop = False
        '
        'i1
        '
        Me.i1.BackColor = System.Drawing.Color.Transparent
        Me.i1.Image = CType(resources.GetObject("i1.Image"), System.Drawing.Image)
        Me.i1.Location = New System.Drawing.Point(3, 3)
        Me.i1.Name = "i1"
        Me.i1.Size = New System.Drawing.Size(44, 19)
        Me.i1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i1.TabIndex = 5
        Me.i1.TabStop = False
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImage = CType(resources.GetObject("p2.BackgroundImage"), System.Drawing.Image)
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Controls.Add(Me.tituloElem)
        Me.p2.Controls.Add(Me.genElem)
        Me.p2.Controls.Add(Me.pl)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p2.Location = New System.Drawing.Point(78, 0)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(615, 89)
        Me.p2.TabIndex = 2
        '
        'genElem
        '
        Me.genElem.BackColor = System.Drawing.Color.Transparent
        Me.genElem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.genElem.Dock = System.Windows.Forms.DockStyle.Right
        Me.genElem.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.genElem.ForeColor = System.Drawing.Color.Silver
        Me.genElem.Location = New System.Drawing.Point(366, 0)
        Me.genElem.Name = "genElem"
        Me.genElem.Size = New System.Drawing.Size(249, 89)
        Me.genElem.TabIndex = 1
        Me.genElem.Text = "Género"
        Me.genElem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pl
        '
        Me.pl.BackColor = System.Drawing.Color.Transparent
        Me.pl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pl.Dock = System.Windows.Forms.DockStyle.Left
        Me.pl.Location = New System.Drawing.Point(0, 0)
        Me.pl.Name = "pl"
        Me.pl.Size = New System.Drawing.Size(10, 89)
        Me.pl.TabIndex = 20
        '
        'pr
        '
        Me.pr.BackColor = System.Drawing.Color.Transparent
        Me.pr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pr.Dock = System.Windows.Forms.DockStyle.Right
        Me.pr.Location = New System.Drawing.Point(693, 0)
        Me.pr.Name = "pr"
        Me.pr.Size = New System.Drawing.Size(5, 89)
        Me.pr.TabIndex = 16
        '
        'elemLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.pr)
        Me.Name = "elemLista"
        Me.Size = New System.Drawing.Size(698, 89)
        CType(Me.img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p1.ResumeLayout(False)
        Me.phide.ResumeLayout(False)
        CType(Me.i2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents img As System.Windows.Forms.PictureBox
    Friend WithEvents tituloElem As System.Windows.Forms.Label
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents i2 As System.Windows.Forms.PictureBox
    Friend WithEvents i1 As System.Windows.Forms.PictureBox
    Friend WithEvents pl As System.Windows.Forms.Panel
    Friend WithEvents pr As System.Windows.Forms.Panel
    Friend WithEvents genElem As System.Windows.Forms.Label

End Class
