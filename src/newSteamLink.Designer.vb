<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newSteamLink
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.titulo = New System.Windows.Forms.Label
        Me.mensaje = New System.Windows.Forms.Label
        Me.tID = New System.Windows.Forms.TextBox
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic)
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Text = "Enlace de Steam"
        '
        'mensaje
        '
        Me.mensaje.AutoSize = True
        Me.mensaje.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic)
        Me.mensaje.ForeColor = System.Drawing.Color.Silver
        Me.mensaje.Location = New System.Drawing.Point(27, 58)
        Me.mensaje.Text = "Identificador del juego (ID de Steam)"
        '
        'tID
        '
        Me.tID.BackColor = System.Drawing.Color.FromArgb(33, 33, 33)
        Me.tID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tID.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Italic)
        Me.tID.ForeColor = System.Drawing.Color.Silver
        Me.tID.Location = New System.Drawing.Point(30, 84)
        Me.tID.Size = New System.Drawing.Size(336, 40)
        Me.tID.TabIndex = 0
        Me.tID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAceptar
        '
        Me.btnAceptar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.btnAceptar.Location = New System.Drawing.Point(40, 146)
        Me.btnAceptar.Size = New System.Drawing.Size(150, 40)
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Font = Me.btnAceptar.Font
        Me.btnCancelar.Location = New System.Drawing.Point(210, 146)
        Me.btnCancelar.Size = New System.Drawing.Size(150, 40)
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'newSteamLink
        '
        Me.AcceptButton = Me.btnAceptar
        Me.CancelButton = Me.btnCancelar
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(44, 44, 44)
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.titulo)
        Me.Controls.Add(Me.mensaje)
        Me.Controls.Add(Me.tID)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "newSteamLink"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents mensaje As System.Windows.Forms.Label
    Friend WithEvents tID As System.Windows.Forms.TextBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
End Class
