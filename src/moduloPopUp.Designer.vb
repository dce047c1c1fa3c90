<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class moduloPopUp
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(moduloPopUp))
        Me.pelementos = New System.Windows.Forms.Panel()
        Me.ptitle = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Panel()
        Me.tituloVentana = New System.Windows.Forms.Label()
        Me.logo = New System.Windows.Forms.PictureBox()
        Me.phide = New System.Windows.Forms.Panel()
        Me.icls0 = New System.Windows.Forms.Panel()
        Me.icls1 = New System.Windows.Forms.Panel()
        Me.tFadeIn = New System.Windows.Forms.Timer(Me.components)
        Me.tFadeOut = New System.Windows.Forms.Timer(Me.components)
        Me.tVisible = New System.Windows.Forms.Timer(Me.components)
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.pdown = New System.Windows.Forms.Panel()
        Me.btnRestaurar = New System.Windows.Forms.LinkLabel()
        Me.pmain = New System.Windows.Forms.Panel()
        Me.aviso = New System.Windows.Forms.Label()
        Me.ptitle.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.phide.SuspendLayout()
        Me.pdown.SuspendLayout()
        Me.pmain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pelementos
        '
        Me.pelementos.AutoScroll = True
        Me.pelementos.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.pelementos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pelementos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pelementos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pelementos.Location = New System.Drawing.Point(0, 0)
        Me.pelementos.MinimumSize = New System.Drawing.Size(328, 91)
        Me.pelementos.Name = "pelementos"
        Me.pelementos.Size = New System.Drawing.Size(328, 94)
        Me.pelementos.TabIndex = 0
        '
        'ptitle
        '
        Me.ptitle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ptitle.BackgroundImage = CType(resources.GetObject("ptitle.BackgroundImage"), System.Drawing.Image)
        Me.ptitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ptitle.Controls.Add(Me.btnClose)
        Me.ptitle.Controls.Add(Me.tituloVentana)
        Me.ptitle.Controls.Add(Me.logo)
        Me.ptitle.Controls.Add(Me.phide)
        Me.ptitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.ptitle.Location = New System.Drawing.Point(0, 0)
        Me.ptitle.Name = "ptitle"
        Me.ptitle.Size = New System.Drawing.Size(328, 34)
        Me.ptitle.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(273, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 32)
        Me.btnClose.TabIndex = 11
        '
        'tituloVentana
        '
        Me.tituloVentana.AutoSize = True
        Me.tituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.tituloVentana.Cursor = System.Windows.Forms.Cursors.Default
        Me.tituloVentana.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tituloVentana.ForeColor = System.Drawing.Color.Silver
        Me.tituloVentana.Location = New System.Drawing.Point(31, 5)
        Me.tituloVentana.Name = "tituloVentana"
        Me.tituloVentana.Size = New System.Drawing.Size(100, 23)
        Me.tituloVentana.TabIndex = 10
        Me.tituloVentana.Text = "Prometeo"
        '
        'logo
        '
        Me.logo.BackColor = System.Drawing.Color.Transparent
        Me.logo.Cursor = System.Windows.Forms.Cursors.Default
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(4, 4)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(24, 24)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logo.TabIndex = 0
        Me.logo.TabStop = False
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(124, 5)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(143, 49)
        Me.phide.TabIndex = 23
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
        'tFadeIn
        '
        Me.tFadeIn.Interval = 90
        '
        'tFadeOut
        '
        Me.tFadeOut.Interval = 90
        '
        'tVisible
        '
        Me.tVisible.Interval = 1000
        '
        'pdown
        '
        Me.pdown.BackColor = System.Drawing.Color.Transparent
        Me.pdown.BackgroundImage = CType(resources.GetObject("pdown.BackgroundImage"), System.Drawing.Image)
        Me.pdown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pdown.Controls.Add(Me.btnRestaurar)
        Me.pdown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pdown.Location = New System.Drawing.Point(0, 94)
        Me.pdown.Name = "pdown"
        Me.pdown.Size = New System.Drawing.Size(326, 31)
        Me.pdown.TabIndex = 46
        '
        'btnRestaurar
        '
        Me.btnRestaurar.ActiveLinkColor = System.Drawing.Color.Maroon
        Me.btnRestaurar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRestaurar.AutoSize = True
        Me.btnRestaurar.BackColor = System.Drawing.Color.Transparent
        Me.btnRestaurar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRestaurar.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestaurar.ForeColor = System.Drawing.Color.Blue
        Me.btnRestaurar.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.btnRestaurar.LinkColor = System.Drawing.Color.Blue
        Me.btnRestaurar.Location = New System.Drawing.Point(7, 5)
        Me.btnRestaurar.Name = "btnRestaurar"
        Me.btnRestaurar.Size = New System.Drawing.Size(90, 18)
        Me.btnRestaurar.TabIndex = 76
        Me.btnRestaurar.TabStop = True
        Me.btnRestaurar.Text = "Borrar lista"
        Me.btnRestaurar.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'pmain
        '
        Me.pmain.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.pmain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pmain.Controls.Add(Me.aviso)
        Me.pmain.Controls.Add(Me.pelementos)
        Me.pmain.Controls.Add(Me.pdown)
        Me.pmain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmain.Location = New System.Drawing.Point(0, 34)
        Me.pmain.MinimumSize = New System.Drawing.Size(328, 91)
        Me.pmain.Name = "pmain"
        Me.pmain.Size = New System.Drawing.Size(328, 127)
        Me.pmain.TabIndex = 0
        '
        'aviso
        '
        Me.aviso.BackColor = System.Drawing.Color.Transparent
        Me.aviso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aviso.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aviso.ForeColor = System.Drawing.Color.White
        Me.aviso.Location = New System.Drawing.Point(0, 0)
        Me.aviso.Name = "aviso"
        Me.aviso.Size = New System.Drawing.Size(326, 94)
        Me.aviso.TabIndex = 47
        Me.aviso.Text = "No hay ningún elemento disponible."
        Me.aviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aviso.Visible = False
        '
        'moduloPopUp
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(328, 161)
        Me.Controls.Add(Me.pmain)
        Me.Controls.Add(Me.ptitle)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(328, 384)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(328, 161)
        Me.Name = "moduloPopUp"
        Me.Opacity = 0R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ptitle.ResumeLayout(False)
        Me.ptitle.PerformLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.phide.ResumeLayout(False)
        Me.pdown.ResumeLayout(False)
        Me.pdown.PerformLayout()
        Me.pmain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pelementos As System.Windows.Forms.Panel
    Friend WithEvents ptitle As System.Windows.Forms.Panel
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents tFadeIn As System.Windows.Forms.Timer
    Friend WithEvents tFadeOut As System.Windows.Forms.Timer
    Friend WithEvents tVisible As System.Windows.Forms.Timer
    Friend WithEvents tituloVentana As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents tcontrol As System.Windows.Forms.Timer
    Friend WithEvents pdown As System.Windows.Forms.Panel
    Friend WithEvents btnRestaurar As System.Windows.Forms.LinkLabel
    Friend WithEvents pmain As System.Windows.Forms.Panel
    Friend WithEvents aviso As System.Windows.Forms.Label

End Class
