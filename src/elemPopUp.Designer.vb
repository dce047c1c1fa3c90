<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class elemPopUp
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(elemPopUp))
        Me.titulo1 = New System.Windows.Forms.Label
        Me.preview = New System.Windows.Forms.PictureBox
        Me.titulo2 = New System.Windows.Forms.Label
        Me.genero = New System.Windows.Forms.Label
        Me.btnExec = New System.Windows.Forms.Button
        Me.tiempo = New System.Windows.Forms.Label
        CType(Me.preview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'titulo1
        '
        Me.titulo1.AutoSize = True
        Me.titulo1.BackColor = System.Drawing.Color.Transparent
        Me.titulo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.titulo1.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo1.ForeColor = System.Drawing.Color.Purple
        Me.titulo1.Location = New System.Drawing.Point(9, 8)
        Me.titulo1.Name = "titulo1"
        Me.titulo1.Size = New System.Drawing.Size(137, 14)
        Me.titulo1.TabIndex = 2
        Me.titulo1.Text = "Título del Elemento"
        Me.titulo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'preview
        '
        Me.preview.BackColor = System.Drawing.Color.Transparent
        Me.preview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.preview.Location = New System.Drawing.Point(8, 8)
        Me.preview.Name = "preview"
        Me.preview.Size = New System.Drawing.Size(90, 90)
        Me.preview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.preview.TabIndex = 3
        Me.preview.TabStop = False
        Me.preview.Visible = False
        '
        'titulo2
        '
        Me.titulo2.BackColor = System.Drawing.Color.Transparent
        Me.titulo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.titulo2.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo2.ForeColor = System.Drawing.Color.Purple
        Me.titulo2.Location = New System.Drawing.Point(104, 5)
        Me.titulo2.Name = "titulo2"
        Me.titulo2.Size = New System.Drawing.Size(186, 31)
        Me.titulo2.TabIndex = 2
        Me.titulo2.Text = "Título del Elemento"
        Me.titulo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.titulo2.Visible = False
        '
        'genero
        '
        Me.genero.BackColor = System.Drawing.Color.Transparent
        Me.genero.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.genero.ForeColor = System.Drawing.Color.DimGray
        Me.genero.Location = New System.Drawing.Point(105, 35)
        Me.genero.Name = "genero"
        Me.genero.Size = New System.Drawing.Size(185, 13)
        Me.genero.TabIndex = 2
        Me.genero.Text = "Género"
        Me.genero.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.genero.Visible = False
        '
        'btnExec
        '
        Me.btnExec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExec.Location = New System.Drawing.Point(196, 74)
        Me.btnExec.Name = "btnExec"
        Me.btnExec.Size = New System.Drawing.Size(95, 22)
        Me.btnExec.TabIndex = 4
        Me.btnExec.Text = "Ver ficha"
        Me.btnExec.UseVisualStyleBackColor = True
        '
        'tiempo
        '
        Me.tiempo.BackColor = System.Drawing.Color.Transparent
        Me.tiempo.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiempo.ForeColor = System.Drawing.Color.Gray
        Me.tiempo.Location = New System.Drawing.Point(106, 51)
        Me.tiempo.Name = "tiempo"
        Me.tiempo.Size = New System.Drawing.Size(185, 13)
        Me.tiempo.TabIndex = 2
        Me.tiempo.Text = "00h:00m:00s"
        Me.tiempo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tiempo.Visible = False
        '
        'elemPopUp
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.titulo1)
        Me.Controls.Add(Me.btnExec)
        Me.Controls.Add(Me.preview)
        Me.Controls.Add(Me.tiempo)
        Me.Controls.Add(Me.genero)
        Me.Controls.Add(Me.titulo2)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "elemPopUp"
        Me.Size = New System.Drawing.Size(306, 106)
        CType(Me.preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents titulo1 As System.Windows.Forms.Label
    Friend WithEvents preview As System.Windows.Forms.PictureBox
    Friend WithEvents titulo2 As System.Windows.Forms.Label
    Friend WithEvents genero As System.Windows.Forms.Label
    Friend WithEvents btnExec As System.Windows.Forms.Button
    Friend WithEvents tiempo As System.Windows.Forms.Label

End Class
