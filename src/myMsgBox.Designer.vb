<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class myMsgBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(myMsgBox))
        Me.icono = New System.Windows.Forms.PictureBox()
        Me.titulo = New System.Windows.Forms.Label()
        Me.mensaje = New System.Windows.Forms.Label()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btnX = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.i4 = New System.Windows.Forms.PictureBox()
        Me.i3 = New System.Windows.Forms.PictureBox()
        Me.i2 = New System.Windows.Forms.PictureBox()
        Me.i1 = New System.Windows.Forms.PictureBox()
        CType(Me.icono, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.i4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'icono
        '
        Me.icono.BackColor = System.Drawing.Color.Transparent
        Me.icono.Location = New System.Drawing.Point(21, 21)
        Me.icono.Name = "icono"
        Me.icono.Size = New System.Drawing.Size(92, 89)
        Me.icono.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.icono.TabIndex = 0
        Me.icono.TabStop = False
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.titulo.Location = New System.Drawing.Point(132, 40)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(80, 24)
        Me.titulo.TabIndex = 1
        Me.titulo.Text = "----------"
        '
        'mensaje
        '
        Me.mensaje.BackColor = System.Drawing.Color.Transparent
        Me.mensaje.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.mensaje.Location = New System.Drawing.Point(133, 64)
        Me.mensaje.Name = "mensaje"
        Me.mensaje.Size = New System.Drawing.Size(187, 99)
        Me.mensaje.TabIndex = 1
        Me.mensaje.Text = "--------------"
        Me.mensaje.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn1
        '
        Me.btn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(219, 190)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(101, 27)
        Me.btn1.TabIndex = 0
        Me.btn1.Text = "Aceptar"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Location = New System.Drawing.Point(21, 190)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(101, 27)
        Me.btn0.TabIndex = 1
        Me.btn0.Text = "Cancelar"
        Me.btn0.UseVisualStyleBackColor = True
        Me.btn0.Visible = False
        '
        'btnX
        '
        Me.btnX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnX.Image = CType(resources.GetObject("btnX.Image"), System.Drawing.Image)
        Me.btnX.Location = New System.Drawing.Point(300, 7)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(30, 30)
        Me.btnX.TabIndex = 2
        Me.btnX.TabStop = False
        Me.btnX.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Maroon
        Me.Panel1.Controls.Add(Me.i4)
        Me.Panel1.Controls.Add(Me.i3)
        Me.Panel1.Controls.Add(Me.i2)
        Me.Panel1.Controls.Add(Me.i1)
        Me.Panel1.Location = New System.Drawing.Point(9, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(241, 30)
        Me.Panel1.TabIndex = 7
        Me.Panel1.Visible = False
        '
        'i4
        '
        Me.i4.BackColor = System.Drawing.Color.Transparent
        Me.i4.Image = CType(resources.GetObject("i4.Image"), System.Drawing.Image)
        Me.i4.Location = New System.Drawing.Point(175, 8)
        Me.i4.Name = "i4"
        Me.i4.Size = New System.Drawing.Size(49, 44)
        Me.i4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i4.TabIndex = 0
        Me.i4.TabStop = False
        '
        'i3
        '
        Me.i3.BackColor = System.Drawing.Color.Transparent
        Me.i3.Image = CType(resources.GetObject("i3.Image"), System.Drawing.Image)
        Me.i3.Location = New System.Drawing.Point(120, 8)
        Me.i3.Name = "i3"
        Me.i3.Size = New System.Drawing.Size(49, 44)
        Me.i3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i3.TabIndex = 0
        Me.i3.TabStop = False
        '
        'i2
        '
        Me.i2.BackColor = System.Drawing.Color.Transparent
        Me.i2.Image = CType(resources.GetObject("i2.Image"), System.Drawing.Image)
        Me.i2.Location = New System.Drawing.Point(65, 8)
        Me.i2.Name = "i2"
        Me.i2.Size = New System.Drawing.Size(49, 44)
        Me.i2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i2.TabIndex = 0
        Me.i2.TabStop = False
        '
        'i1
        '
        Me.i1.BackColor = System.Drawing.Color.Transparent
        Me.i1.Image = CType(resources.GetObject("i1.Image"), System.Drawing.Image)
        Me.i1.Location = New System.Drawing.Point(10, 8)
        Me.i1.Name = "i1"
        Me.i1.Size = New System.Drawing.Size(49, 44)
        Me.i1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.i1.TabIndex = 0
        Me.i1.TabStop = False
        '
        'myMsgBox
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(337, 233)
        Me.Controls.Add(Me.btnX)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.mensaje)
        Me.Controls.Add(Me.titulo)
        Me.Controls.Add(Me.icono)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(337, 233)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(337, 233)
        Me.Name = "myMsgBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo - Información"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer))
        CType(Me.icono, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.i4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents icono As System.Windows.Forms.PictureBox
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents mensaje As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnX As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents i1 As System.Windows.Forms.PictureBox
    Friend WithEvents i4 As System.Windows.Forms.PictureBox
    Friend WithEvents i3 As System.Windows.Forms.PictureBox
    Friend WithEvents i2 As System.Windows.Forms.PictureBox
End Class
