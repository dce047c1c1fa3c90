<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class configuration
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(configuration))
        Me.p4 = New System.Windows.Forms.Panel
        Me.p1 = New System.Windows.Forms.Panel
        Me.p3 = New System.Windows.Forms.Panel
        Me.pmenu1 = New System.Windows.Forms.Panel
        Me.titulo = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Panel
        Me.phide = New System.Windows.Forms.Panel
        Me.icls0 = New System.Windows.Forms.Panel
        Me.icls1 = New System.Windows.Forms.Panel
        Me.p2 = New System.Windows.Forms.Panel
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.MONITORIZACION_ACTIVADA = New System.Windows.Forms.CheckBox
        Me.OPC_Shortcut1 = New System.Windows.Forms.CheckBox
        Me.OPC_Shortcut2 = New System.Windows.Forms.CheckBox
        Me.OPC_Shortcut3 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.modoExec1 = New System.Windows.Forms.RadioButton
        Me.modoExec2 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.OCULTAR_AUTOMATICAMENTE = New System.Windows.Forms.CheckBox
        Me.BACKUP_AUTOMATICO = New System.Windows.Forms.CheckBox
        Me.MOSTRAR_GLOBO = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.pmenu1.SuspendLayout()
        Me.phide.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.SuspendLayout()
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Dock = System.Windows.Forms.DockStyle.Right
        Me.p4.Location = New System.Drawing.Point(384, 46)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(14, 374)
        Me.p4.TabIndex = 49
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = CType(resources.GetObject("p1.BackgroundImage"), System.Drawing.Image)
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.Location = New System.Drawing.Point(14, 36)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(384, 10)
        Me.p1.TabIndex = 48
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Dock = System.Windows.Forms.DockStyle.Left
        Me.p3.Location = New System.Drawing.Point(0, 36)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(14, 384)
        Me.p3.TabIndex = 47
        '
        'pmenu1
        '
        Me.pmenu1.BackgroundImage = CType(resources.GetObject("pmenu1.BackgroundImage"), System.Drawing.Image)
        Me.pmenu1.Controls.Add(Me.titulo)
        Me.pmenu1.Controls.Add(Me.btnClose)
        Me.pmenu1.Controls.Add(Me.phide)
        Me.pmenu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pmenu1.Location = New System.Drawing.Point(0, 0)
        Me.pmenu1.Name = "pmenu1"
        Me.pmenu1.Size = New System.Drawing.Size(398, 36)
        Me.pmenu1.TabIndex = 46
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Silver
        Me.titulo.Location = New System.Drawing.Point(13, 7)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(254, 23)
        Me.titulo.TabIndex = 9
        Me.titulo.Text = "Prometeo - Configuración"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(345, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(53, 36)
        Me.btnClose.TabIndex = 1
        '
        'phide
        '
        Me.phide.BackColor = System.Drawing.Color.Maroon
        Me.phide.Controls.Add(Me.icls0)
        Me.phide.Controls.Add(Me.icls1)
        Me.phide.Location = New System.Drawing.Point(103, 13)
        Me.phide.Name = "phide"
        Me.phide.Size = New System.Drawing.Size(191, 68)
        Me.phide.TabIndex = 22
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
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImage = CType(resources.GetObject("p2.BackgroundImage"), System.Drawing.Image)
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Controls.Add(Me.btnAceptar)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.Location = New System.Drawing.Point(0, 420)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(398, 65)
        Me.p2.TabIndex = 50
        '
        'btnAceptar
        '
        Me.btnAceptar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptar.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.ForeColor = System.Drawing.Color.Black
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAceptar.Location = New System.Drawing.Point(124, 12)
        Me.btnAceptar.MaximumSize = New System.Drawing.Size(150, 40)
        Me.btnAceptar.MinimumSize = New System.Drawing.Size(150, 40)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(150, 40)
        Me.btnAceptar.TabIndex = 0
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'MONITORIZACION_ACTIVADA
        '
        Me.MONITORIZACION_ACTIVADA.AutoSize = True
        Me.MONITORIZACION_ACTIVADA.BackColor = System.Drawing.Color.Transparent
        Me.MONITORIZACION_ACTIVADA.Checked = True
        Me.MONITORIZACION_ACTIVADA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MONITORIZACION_ACTIVADA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MONITORIZACION_ACTIVADA.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MONITORIZACION_ACTIVADA.ForeColor = System.Drawing.Color.Silver
        Me.MONITORIZACION_ACTIVADA.Location = New System.Drawing.Point(55, 172)
        Me.MONITORIZACION_ACTIVADA.Name = "MONITORIZACION_ACTIVADA"
        Me.MONITORIZACION_ACTIVADA.Size = New System.Drawing.Size(191, 18)
        Me.MONITORIZACION_ACTIVADA.TabIndex = 66
        Me.MONITORIZACION_ACTIVADA.TabStop = False
        Me.MONITORIZACION_ACTIVADA.Text = "Contabilizar tiempos de uso"
        Me.tip.SetToolTip(Me.MONITORIZACION_ACTIVADA, "Si desactivas esta opción NO se borran los tiempos almacenados," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "simplemente se deja de contabilizar n" & _
                "uevos valores y no se muestran" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en la ficha del elemento.")
        Me.MONITORIZACION_ACTIVADA.UseVisualStyleBackColor = False
        '
        'OPC_Shortcut1
        '
        Me.OPC_Shortcut1.AutoSize = True
        Me.OPC_Shortcut1.BackColor = System.Drawing.Color.Transparent
        Me.OPC_Shortcut1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPC_Shortcut1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPC_Shortcut1.ForeColor = System.Drawing.Color.Silver
        Me.OPC_Shortcut1.Location = New System.Drawing.Point(55, 331)
        Me.OPC_Shortcut1.Name = "OPC_Shortcut1"
        Me.OPC_Shortcut1.Size = New System.Drawing.Size(252, 18)
        Me.OPC_Shortcut1.TabIndex = 66
        Me.OPC_Shortcut1.TabStop = False
        Me.OPC_Shortcut1.Text = "Mostrar acceso directo en el escritorio"
        Me.OPC_Shortcut1.UseVisualStyleBackColor = False
        '
        'OPC_Shortcut2
        '
        Me.OPC_Shortcut2.AutoSize = True
        Me.OPC_Shortcut2.BackColor = System.Drawing.Color.Transparent
        Me.OPC_Shortcut2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPC_Shortcut2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPC_Shortcut2.ForeColor = System.Drawing.Color.Silver
        Me.OPC_Shortcut2.Location = New System.Drawing.Point(55, 354)
        Me.OPC_Shortcut2.Name = "OPC_Shortcut2"
        Me.OPC_Shortcut2.Size = New System.Drawing.Size(284, 18)
        Me.OPC_Shortcut2.TabIndex = 66
        Me.OPC_Shortcut2.TabStop = False
        Me.OPC_Shortcut2.Text = "Mostrar acceso directo en el menú de inicio"
        Me.OPC_Shortcut2.UseVisualStyleBackColor = False
        '
        'OPC_Shortcut3
        '
        Me.OPC_Shortcut3.AutoSize = True
        Me.OPC_Shortcut3.BackColor = System.Drawing.Color.Transparent
        Me.OPC_Shortcut3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPC_Shortcut3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPC_Shortcut3.ForeColor = System.Drawing.Color.Silver
        Me.OPC_Shortcut3.Location = New System.Drawing.Point(55, 377)
        Me.OPC_Shortcut3.Name = "OPC_Shortcut3"
        Me.OPC_Shortcut3.Size = New System.Drawing.Size(272, 18)
        Me.OPC_Shortcut3.TabIndex = 66
        Me.OPC_Shortcut3.TabStop = False
        Me.OPC_Shortcut3.Text = "Ejecutar el programa al inicio del sistema"
        Me.OPC_Shortcut3.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label1.Location = New System.Drawing.Point(31, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 18)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Modo de ejecución"
        '
        'modoExec1
        '
        Me.modoExec1.AutoSize = True
        Me.modoExec1.BackColor = System.Drawing.Color.Transparent
        Me.modoExec1.Checked = True
        Me.modoExec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.modoExec1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modoExec1.ForeColor = System.Drawing.Color.Silver
        Me.modoExec1.Location = New System.Drawing.Point(55, 91)
        Me.modoExec1.Name = "modoExec1"
        Me.modoExec1.Size = New System.Drawing.Size(103, 18)
        Me.modoExec1.TabIndex = 68
        Me.modoExec1.TabStop = True
        Me.modoExec1.Text = "Modo Normal"
        Me.tip.SetToolTip(Me.modoExec1, "Ejecuta el programa en modo estándar podrás realizar cambios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en la configuración asi como añadir y borrar eleme" & _
                "ntos.")
        Me.modoExec1.UseVisualStyleBackColor = False
        '
        'modoExec2
        '
        Me.modoExec2.AutoSize = True
        Me.modoExec2.BackColor = System.Drawing.Color.Transparent
        Me.modoExec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.modoExec2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modoExec2.ForeColor = System.Drawing.Color.Silver
        Me.modoExec2.Location = New System.Drawing.Point(55, 116)
        Me.modoExec2.Name = "modoExec2"
        Me.modoExec2.Size = New System.Drawing.Size(116, 18)
        Me.modoExec2.TabIndex = 68
        Me.modoExec2.Text = "Modo CiberCafé"
        Me.tip.SetToolTip(Me.modoExec2, "Ejecuta el programa con algunas características restringidas," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "como por ejemplo el agregar o eliminar " & _
                "elementos y el realizar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambios en la configuración.")
        Me.modoExec2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label2.Location = New System.Drawing.Point(31, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(215, 18)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Tiempos de uso (ejecución)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label3.Location = New System.Drawing.Point(31, 303)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 18)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "Sistema"
        '
        'tip
        '
        Me.tip.ForeColor = System.Drawing.Color.Black
        Me.tip.ShowAlways = True
        Me.tip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tip.ToolTipTitle = "Ayuda adicional"
        '
        'OCULTAR_AUTOMATICAMENTE
        '
        Me.OCULTAR_AUTOMATICAMENTE.AutoSize = True
        Me.OCULTAR_AUTOMATICAMENTE.BackColor = System.Drawing.Color.Transparent
        Me.OCULTAR_AUTOMATICAMENTE.Checked = True
        Me.OCULTAR_AUTOMATICAMENTE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OCULTAR_AUTOMATICAMENTE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OCULTAR_AUTOMATICAMENTE.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCULTAR_AUTOMATICAMENTE.ForeColor = System.Drawing.Color.Silver
        Me.OCULTAR_AUTOMATICAMENTE.Location = New System.Drawing.Point(55, 225)
        Me.OCULTAR_AUTOMATICAMENTE.Name = "OCULTAR_AUTOMATICAMENTE"
        Me.OCULTAR_AUTOMATICAMENTE.Size = New System.Drawing.Size(296, 18)
        Me.OCULTAR_AUTOMATICAMENTE.TabIndex = 69
        Me.OCULTAR_AUTOMATICAMENTE.TabStop = False
        Me.OCULTAR_AUTOMATICAMENTE.Text = "Minimizar el programa al ejecutar un archivo."
        Me.tip.SetToolTip(Me.OCULTAR_AUTOMATICAMENTE, "Al ejecutar un elemento el programa se ocultará automáticamente.")
        Me.OCULTAR_AUTOMATICAMENTE.UseVisualStyleBackColor = False
        '
        'BACKUP_AUTOMATICO
        '
        Me.BACKUP_AUTOMATICO.AutoSize = True
        Me.BACKUP_AUTOMATICO.BackColor = System.Drawing.Color.Transparent
        Me.BACKUP_AUTOMATICO.Checked = True
        Me.BACKUP_AUTOMATICO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BACKUP_AUTOMATICO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BACKUP_AUTOMATICO.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BACKUP_AUTOMATICO.ForeColor = System.Drawing.Color.Silver
        Me.BACKUP_AUTOMATICO.Location = New System.Drawing.Point(55, 249)
        Me.BACKUP_AUTOMATICO.Name = "BACKUP_AUTOMATICO"
        Me.BACKUP_AUTOMATICO.Size = New System.Drawing.Size(302, 18)
        Me.BACKUP_AUTOMATICO.TabIndex = 72
        Me.BACKUP_AUTOMATICO.TabStop = False
        Me.BACKUP_AUTOMATICO.Text = "Copia de seguridad auto. al salir del programa."
        Me.tip.SetToolTip(Me.BACKUP_AUTOMATICO, "Realizar una copia de seguridad automáticamente al salir del programa.")
        Me.BACKUP_AUTOMATICO.UseVisualStyleBackColor = False
        '
        'MOSTRAR_GLOBO
        '
        Me.MOSTRAR_GLOBO.AutoSize = True
        Me.MOSTRAR_GLOBO.BackColor = System.Drawing.Color.Transparent
        Me.MOSTRAR_GLOBO.Checked = True
        Me.MOSTRAR_GLOBO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MOSTRAR_GLOBO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MOSTRAR_GLOBO.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOSTRAR_GLOBO.ForeColor = System.Drawing.Color.Silver
        Me.MOSTRAR_GLOBO.Location = New System.Drawing.Point(55, 273)
        Me.MOSTRAR_GLOBO.Name = "MOSTRAR_GLOBO"
        Me.MOSTRAR_GLOBO.Size = New System.Drawing.Size(183, 18)
        Me.MOSTRAR_GLOBO.TabIndex = 73
        Me.MOSTRAR_GLOBO.TabStop = False
        Me.MOSTRAR_GLOBO.Text = "Mostrar globo informativo."
        Me.tip.SetToolTip(Me.MOSTRAR_GLOBO, "Mostrar un globo informativo en el icono de la bandeja del sistema.")
        Me.MOSTRAR_GLOBO.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label4.Location = New System.Drawing.Point(31, 198)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 18)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Comportamiento"
        '
        'configuration
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(398, 485)
        Me.Controls.Add(Me.MOSTRAR_GLOBO)
        Me.Controls.Add(Me.BACKUP_AUTOMATICO)
        Me.Controls.Add(Me.OCULTAR_AUTOMATICAMENTE)
        Me.Controls.Add(Me.modoExec2)
        Me.Controls.Add(Me.modoExec1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OPC_Shortcut3)
        Me.Controls.Add(Me.OPC_Shortcut2)
        Me.Controls.Add(Me.OPC_Shortcut1)
        Me.Controls.Add(Me.MONITORIZACION_ACTIVADA)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.pmenu1)
        Me.Controls.Add(Me.p2)
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "configuration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.pmenu1.ResumeLayout(False)
        Me.pmenu1.PerformLayout()
        Me.phide.ResumeLayout(False)
        Me.p2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents pmenu1 As System.Windows.Forms.Panel
    Friend WithEvents phide As System.Windows.Forms.Panel
    Friend WithEvents icls0 As System.Windows.Forms.Panel
    Friend WithEvents icls1 As System.Windows.Forms.Panel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Panel
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Public WithEvents MONITORIZACION_ACTIVADA As System.Windows.Forms.CheckBox
    Public WithEvents OPC_Shortcut1 As System.Windows.Forms.CheckBox
    Public WithEvents OPC_Shortcut2 As System.Windows.Forms.CheckBox
    Public WithEvents OPC_Shortcut3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents modoExec1 As System.Windows.Forms.RadioButton
    Friend WithEvents modoExec2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tip As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents OCULTAR_AUTOMATICAMENTE As System.Windows.Forms.CheckBox
    Public WithEvents BACKUP_AUTOMATICO As System.Windows.Forms.CheckBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Public WithEvents MOSTRAR_GLOBO As System.Windows.Forms.CheckBox
End Class
