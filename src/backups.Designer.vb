<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class backups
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(backups))
        Me.titulo = New System.Windows.Forms.Label
        Me.barra1 = New System.Windows.Forms.ProgressBar
        Me.barra2 = New System.Windows.Forms.ProgressBar
        Me.aviso1 = New System.Windows.Forms.Label
        Me.aviso2 = New System.Windows.Forms.Label
        Me.btn0 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Gray
        Me.titulo.Location = New System.Drawing.Point(15, 19)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(273, 24)
        Me.titulo.TabIndex = 2
        Me.titulo.Text = "Realizando copia de seguridad"
        '
        'barra1
        '
        Me.barra1.Location = New System.Drawing.Point(19, 68)
        Me.barra1.Name = "barra1"
        Me.barra1.Size = New System.Drawing.Size(294, 18)
        Me.barra1.TabIndex = 3
        '
        'barra2
        '
        Me.barra2.Location = New System.Drawing.Point(19, 111)
        Me.barra2.Name = "barra2"
        Me.barra2.Size = New System.Drawing.Size(294, 18)
        Me.barra2.TabIndex = 4
        '
        'aviso1
        '
        Me.aviso1.AutoSize = True
        Me.aviso1.BackColor = System.Drawing.Color.Transparent
        Me.aviso1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aviso1.ForeColor = System.Drawing.Color.Black
        Me.aviso1.Location = New System.Drawing.Point(16, 89)
        Me.aviso1.Name = "aviso1"
        Me.aviso1.Size = New System.Drawing.Size(144, 18)
        Me.aviso1.TabIndex = 2
        Me.aviso1.Text = "Copiando archivo (%F%).."
        '
        'aviso2
        '
        Me.aviso2.AutoSize = True
        Me.aviso2.BackColor = System.Drawing.Color.Transparent
        Me.aviso2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aviso2.ForeColor = System.Drawing.Color.Black
        Me.aviso2.Location = New System.Drawing.Point(16, 132)
        Me.aviso2.Name = "aviso2"
        Me.aviso2.Size = New System.Drawing.Size(158, 18)
        Me.aviso2.TabIndex = 2
        Me.aviso2.Text = "Copiando directorio (%F%).."
        '
        'btn0
        '
        Me.btn0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Location = New System.Drawing.Point(19, 191)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(294, 27)
        Me.btn0.TabIndex = 5
        Me.btn0.Text = "Cancelar operación"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'backups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(337, 233)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.barra2)
        Me.Controls.Add(Me.barra1)
        Me.Controls.Add(Me.aviso2)
        Me.Controls.Add(Me.aviso1)
        Me.Controls.Add(Me.titulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(337, 233)
        Me.MinimumSize = New System.Drawing.Size(337, 233)
        Me.Name = "backups"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "backups"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents barra1 As System.Windows.Forms.ProgressBar
    Friend WithEvents barra2 As System.Windows.Forms.ProgressBar
    Friend WithEvents aviso1 As System.Windows.Forms.Label
    Friend WithEvents aviso2 As System.Windows.Forms.Label
    Friend WithEvents btn0 As System.Windows.Forms.Button
End Class
