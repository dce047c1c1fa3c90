<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cambioDeNombre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cambioDeNombre))
        Me.p4 = New System.Windows.Forms.Panel
        Me.p1 = New System.Windows.Forms.Panel
        Me.p3 = New System.Windows.Forms.Panel
        Me.pmenu1 = New System.Windows.Forms.Panel
        Me.phide = New System.Windows.Forms.Panel
        Me.iND = New System.Windows.Forms.PictureBox
        Me.icls0 = New System.Windows.Forms.Panel
        Me.icls1 = New System.Windows.Forms.Panel
        Me.titulo = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Panel
        Me.p2 = New System.Windows.Forms.Panel
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.opc2 = New System.Windows.Forms.RadioButton
        Me.opc1 = New System.Windows.Forms.RadioButton
        Me.iNew = New System.Windows.Forms.PictureBox
        Me.iOld = New System.Windows.Forms.PictureBox
        Me.nNew = New System.Windows.Forms.Label
        Me.nOld = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.aviso = New System.Windows.Forms.Label
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        CType(Me.iND, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2.SuspendLayout()
        CType(Me.iNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(628, 46)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(14, 332)
        Me.p4.TabIndex = 30
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(14, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(628, 10)
        Me.p1.TabIndex = 29
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 36)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(14, 342)
        Me.p3.TabIndex = 28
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
        Me.pmenu1.Size = New System.Drawing.Size(642, 36)
        Me.pmenu1.TabIndex = 27
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.iND)
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(159, 12)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(149, 173)
        Me.phide.TabIndex = 22
        Me.phide.Visible = False
        '
        'iND
        '
        Me.iND.Image = CType(resources.GetObject("iND.Image"), System.Drawing.Image)
        Me.iND.Location = New System.Drawing.Point(18, 55)
        Me.iND.Name = "iND"
        Me.iND.Size = New System.Drawing.Size(107, 103)
        Me.iND.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iND.TabIndex = 34
        Me.iND.TabStop = False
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
        Me.titulo.Size = New System.Drawing.Size(61, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Aviso"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(589, 0)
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
        Me.p2.Controls.Add(Me.btnAceptar)
        Me.p2.Controls.Add(Me.opc2)
        Me.p2.Controls.Add(Me.opc1)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(0, 378)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(642, 55)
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
        Me.btnAceptar.Location = New System.Drawing.Point(477, 6)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(150, 40)
        Me.btnAceptar.TabIndex = 33
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'opc2
        '
        Me.opc2.AutoSize = True
        Me.opc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opc2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opc2.ForeColor = System.Drawing.Color.Black
        Me.opc2.Location = New System.Drawing.Point(162, 16)
        Me.opc2.Name = "opc2"
        Me.opc2.Size = New System.Drawing.Size(145, 20)
        Me.opc2.TabIndex = 30
        Me.opc2.Text = "Mantener nombre"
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
        Me.opc1.Size = New System.Drawing.Size(137, 20)
        Me.opc1.TabIndex = 29
        Me.opc1.TabStop = True
        Me.opc1.Text = "Cambiar nombre"
        Me.opc1.UseVisualStyleBackColor = True
        '
        'iNew
        '
        Me.iNew.Image = CType(resources.GetObject("iNew.Image"), System.Drawing.Image)
        Me.iNew.Location = New System.Drawing.Point(32, 78)
        Me.iNew.Name = "iNew"
        Me.iNew.Size = New System.Drawing.Size(230, 230)
        Me.iNew.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iNew.TabIndex = 32
        Me.iNew.TabStop = False
        '
        'iOld
        '
        Me.iOld.Image = CType(resources.GetObject("iOld.Image"), System.Drawing.Image)
        Me.iOld.Location = New System.Drawing.Point(384, 78)
        Me.iOld.Name = "iOld"
        Me.iOld.Size = New System.Drawing.Size(230, 230)
        Me.iOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iOld.TabIndex = 33
        Me.iOld.TabStop = False
        '
        'nNew
        '
        Me.nNew.BackColor = System.Drawing.Color.Transparent
        Me.nNew.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nNew.ForeColor = System.Drawing.Color.Silver
        Me.nNew.Location = New System.Drawing.Point(29, 54)
        Me.nNew.Name = "nNew"
        Me.nNew.Size = New System.Drawing.Size(233, 21)
        Me.nNew.TabIndex = 34
        Me.nNew.Text = "----"
        '
        'nOld
        '
        Me.nOld.BackColor = System.Drawing.Color.Transparent
        Me.nOld.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nOld.ForeColor = System.Drawing.Color.Silver
        Me.nOld.Location = New System.Drawing.Point(381, 54)
        Me.nOld.Name = "nOld"
        Me.nOld.Size = New System.Drawing.Size(233, 21)
        Me.nOld.TabIndex = 34
        Me.nOld.Text = "----"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(292, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(62, 230)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'aviso
        '
        Me.aviso.BackColor = System.Drawing.Color.Transparent
        Me.aviso.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aviso.ForeColor = System.Drawing.Color.Silver
        Me.aviso.Location = New System.Drawing.Point(29, 315)
        Me.aviso.Name = "aviso"
        Me.aviso.Size = New System.Drawing.Size(585, 52)
        Me.aviso.TabIndex = 34
        Me.aviso.Text = "¿ Cambiar nombre [%1%] por [%2%] ?"
        Me.aviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cambioDeNombre
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(642, 433)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.nOld)
        Me.Controls.Add(Me.aviso)
        Me.Controls.Add(Me.nNew)
        Me.Controls.Add(Me.iOld)
        Me.Controls.Add(Me.iNew)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.pmenu1)
        Me.Controls.Add(Me.p2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cambioDeNombre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        CType(Me.iND, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        CType(Me.iNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents opc2 As System.Windows.Forms.RadioButton
    Friend WithEvents opc1 As System.Windows.Forms.RadioButton
    Friend WithEvents iNew As System.Windows.Forms.PictureBox
    Friend WithEvents iOld As System.Windows.Forms.PictureBox
    Friend WithEvents iND As System.Windows.Forms.PictureBox
    Friend WithEvents nNew As System.Windows.Forms.Label
    Friend WithEvents nOld As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents aviso As System.Windows.Forms.Label
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
End Class
