<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class logo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(logo))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.barra = New System.Windows.Forms.ProgressBar
        Me.P3 = New System.Windows.Forms.Panel
        Me.estado = New System.Windows.Forms.Label
        Me.etiq = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.user_id = New System.Windows.Forms.Label
        Me.P3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(358, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Estudio Ejemplo"
        '
        'barra
        '
        Me.barra.Location = New System.Drawing.Point(21, 6)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(235, 17)
        Me.barra.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.barra.TabIndex = 1
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.Transparent
        Me.P3.Controls.Add(Me.estado)
        Me.P3.Controls.Add(Me.barra)
        Me.P3.Location = New System.Drawing.Point(223, 209)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(274, 49)
        Me.P3.TabIndex = 2
        Me.P3.Visible = False
        '
        'estado
        '
        Me.estado.BackColor = System.Drawing.Color.Transparent
        Me.estado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.estado.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.estado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.estado.Location = New System.Drawing.Point(18, 26)
        Me.estado.Name = "estado"
        Me.estado.Size = New System.Drawing.Size(238, 18)
        Me.estado.TabIndex = 2
        Me.estado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'etiq
        '
        Me.etiq.AutoSize = True
        Me.etiq.BackColor = System.Drawing.Color.Transparent
        Me.etiq.Cursor = System.Windows.Forms.Cursors.Default
        Me.etiq.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiq.ForeColor = System.Drawing.Color.Orange
        Me.etiq.Location = New System.Drawing.Point(27, 213)
        Me.etiq.Name = "etiq"
        Me.etiq.Size = New System.Drawing.Size(157, 14)
        Me.etiq.TabIndex = 3
        Me.etiq.Text = "Programa no registrado"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 30)
        Me.Button3.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Button3, "Salir del programa")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Timer3
        '
        '
        'user_id
        '
        Me.user_id.BackColor = System.Drawing.Color.Transparent
        Me.user_id.Cursor = System.Windows.Forms.Cursors.Default
        Me.user_id.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.user_id.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.user_id.Location = New System.Drawing.Point(27, 234)
        Me.user_id.Name = "user_id"
        Me.user_id.Size = New System.Drawing.Size(190, 14)
        Me.user_id.TabIndex = 7
        Me.user_id.Text = "xxxx-xxxx-xxxx-xxxxx-xx"
        '
        'logo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(520, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.user_id)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.etiq)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.P3)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(520, 270)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(520, 270)
        Me.Name = "logo"
        Me.Opacity = 0
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.TopMost = True
        Me.P3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents estado As System.Windows.Forms.Label
    Friend WithEvents etiq As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents user_id As System.Windows.Forms.Label
End Class
