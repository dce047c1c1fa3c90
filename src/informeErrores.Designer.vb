<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class informeErrores
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(informeErrores))
        Me.contenido = New System.Windows.Forms.RichTextBox
        Me.pbuttons = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCANCEL = New System.Windows.Forms.Button
        Me.pbuttons.SuspendLayout()
        Me.SuspendLayout()
        '
        'contenido
        '
        Me.contenido.BackColor = System.Drawing.Color.White
        Me.contenido.DetectUrls = False
        Me.contenido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.contenido.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contenido.ForeColor = System.Drawing.Color.Black
        Me.contenido.Location = New System.Drawing.Point(0, 0)
        Me.contenido.Name = "contenido"
        Me.contenido.ReadOnly = True
        Me.contenido.Size = New System.Drawing.Size(486, 426)
        Me.contenido.TabIndex = 26
        Me.contenido.Text = ""
        '
        'pbuttons
        '
        Me.pbuttons.BackColor = System.Drawing.Color.White
        Me.pbuttons.BackgroundImage = CType(resources.GetObject("pbuttons.BackgroundImage"), System.Drawing.Image)
        Me.pbuttons.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbuttons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbuttons.Controls.Add(Me.btnOK)
        Me.pbuttons.Controls.Add(Me.btnCANCEL)
        Me.pbuttons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbuttons.Location = New System.Drawing.Point(0, 426)
        Me.pbuttons.Name = "pbuttons"
        Me.pbuttons.Size = New System.Drawing.Size(486, 53)
        Me.pbuttons.TabIndex = 33
        '
        'btnOK
        '
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(253, 11)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(210, 28)
        Me.btnOK.TabIndex = 51
        Me.btnOK.Text = "Intentar continuar.."
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCANCEL.ForeColor = System.Drawing.Color.Black
        Me.btnCANCEL.Image = CType(resources.GetObject("btnCANCEL.Image"), System.Drawing.Image)
        Me.btnCANCEL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCANCEL.Location = New System.Drawing.Point(21, 11)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(111, 28)
        Me.btnCANCEL.TabIndex = 9
        Me.btnCANCEL.Text = "Salir"
        Me.btnCANCEL.UseVisualStyleBackColor = True
        '
        'informeErrores
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(486, 479)
        Me.Controls.Add(Me.contenido)
        Me.Controls.Add(Me.pbuttons)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "informeErrores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo - Registro de errores"
        Me.pbuttons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbuttons As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCANCEL As System.Windows.Forms.Button
    Friend WithEvents contenido As System.Windows.Forms.RichTextBox
End Class
