<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class soporte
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(soporte))
        Me.TBC = New System.Windows.Forms.TabControl()
        Me.tp1 = New System.Windows.Forms.TabPage()
        Me.paviso1 = New System.Windows.Forms.Panel()
        Me.a2 = New System.Windows.Forms.Label()
        Me.a1 = New System.Windows.Forms.Label()
        Me.wbNoticias = New System.Windows.Forms.WebBrowser()
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.tp2 = New System.Windows.Forms.TabPage()
        Me.wbUpdates = New System.Windows.Forms.WebBrowser()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.paviso2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TBC.SuspendLayout()
        Me.tp1.SuspendLayout()
        Me.paviso1.SuspendLayout()
        Me.tp2.SuspendLayout()
        Me.paviso2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TBC
        '
        Me.TBC.Controls.Add(Me.tp1)
        Me.TBC.Controls.Add(Me.tp2)
        Me.TBC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBC.Location = New System.Drawing.Point(0, 0)
        Me.TBC.Name = "TBC"
        Me.TBC.SelectedIndex = 0
        Me.TBC.Size = New System.Drawing.Size(764, 572)
        Me.TBC.TabIndex = 20
        '
        'tp1
        '
        Me.tp1.Controls.Add(Me.paviso1)
        Me.tp1.Controls.Add(Me.wbNoticias)
        Me.tp1.Location = New System.Drawing.Point(4, 23)
        Me.tp1.Name = "tp1"
        Me.tp1.Padding = New System.Windows.Forms.Padding(3)
        Me.tp1.Size = New System.Drawing.Size(756, 545)
        Me.tp1.TabIndex = 0
        Me.tp1.Text = "Noticias Generales"
        Me.tp1.UseVisualStyleBackColor = True
        '
        'paviso1
        '
        Me.paviso1.BackColor = System.Drawing.Color.Transparent
        Me.paviso1.BackgroundImage = CType(resources.GetObject("paviso1.BackgroundImage"), System.Drawing.Image)
        Me.paviso1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.paviso1.Controls.Add(Me.a2)
        Me.paviso1.Controls.Add(Me.a1)
        Me.paviso1.Location = New System.Drawing.Point(174, 243)
        Me.paviso1.Name = "paviso1"
        Me.paviso1.Size = New System.Drawing.Size(409, 59)
        Me.paviso1.TabIndex = 4
        Me.paviso1.Visible = False
        '
        'a2
        '
        Me.a2.AutoSize = True
        Me.a2.BackColor = System.Drawing.Color.Transparent
        Me.a2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a2.ForeColor = System.Drawing.Color.White
        Me.a2.Location = New System.Drawing.Point(19, 34)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(362, 13)
        Me.a2.TabIndex = 0
        Me.a2.Text = "No se puede contactar con el servidor no hay acceso a la red."
        '
        'a1
        '
        Me.a1.AutoSize = True
        Me.a1.BackColor = System.Drawing.Color.Transparent
        Me.a1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.ForeColor = System.Drawing.Color.Pink
        Me.a1.Location = New System.Drawing.Point(16, 10)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(332, 25)
        Me.a1.TabIndex = 0
        Me.a1.Text = "Imposible acceder al servidor."
        '
        'wbNoticias
        '
        Me.wbNoticias.AllowWebBrowserDrop = False
        Me.wbNoticias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbNoticias.IsWebBrowserContextMenuEnabled = False
        Me.wbNoticias.Location = New System.Drawing.Point(3, 3)
        Me.wbNoticias.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbNoticias.Name = "wbNoticias"
        Me.wbNoticias.ScriptErrorsSuppressed = True
        Me.wbNoticias.Size = New System.Drawing.Size(750, 539)
        Me.wbNoticias.TabIndex = 0
        '
        'tp2
        '
        Me.tp2.Controls.Add(Me.paviso2)
        Me.tp2.Controls.Add(Me.wbUpdates)
        Me.tp2.Location = New System.Drawing.Point(4, 23)
        Me.tp2.Name = "tp2"
        Me.tp2.Size = New System.Drawing.Size(756, 545)
        Me.tp2.TabIndex = 1
        Me.tp2.Text = "Log de actualizaciones"
        Me.tp2.UseVisualStyleBackColor = True
        '
        'wbUpdates
        '
        Me.wbUpdates.AllowWebBrowserDrop = False
        Me.wbUpdates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbUpdates.IsWebBrowserContextMenuEnabled = False
        Me.wbUpdates.Location = New System.Drawing.Point(0, 0)
        Me.wbUpdates.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbUpdates.Name = "wbUpdates"
        Me.wbUpdates.ScriptErrorsSuppressed = True
        Me.wbUpdates.Size = New System.Drawing.Size(756, 545)
        Me.wbUpdates.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(19, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(362, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "No se puede contactar con el servidor no hay acceso a la red."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Pink
        Me.Label2.Location = New System.Drawing.Point(16, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(332, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Imposible acceder al servidor."
        '
        'paviso2
        '
        Me.paviso2.BackColor = System.Drawing.Color.Transparent
        Me.paviso2.BackgroundImage = CType(resources.GetObject("paviso2.BackgroundImage"), System.Drawing.Image)
        Me.paviso2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.paviso2.Controls.Add(Me.Label3)
        Me.paviso2.Controls.Add(Me.Label4)
        Me.paviso2.Location = New System.Drawing.Point(174, 243)
        Me.paviso2.Name = "paviso2"
        Me.paviso2.Size = New System.Drawing.Size(409, 59)
        Me.paviso2.TabIndex = 6
        Me.paviso2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(19, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(362, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "No se puede contactar con el servidor no hay acceso a la red."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Pink
        Me.Label4.Location = New System.Drawing.Point(16, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(332, 25)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Imposible acceder al servidor."
        '
        'soporte
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(764, 572)
        Me.Controls.Add(Me.TBC)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(770, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(770, 600)
        Me.Name = "soporte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aurora Estudios - Soporte técnico"
        Me.TBC.ResumeLayout(False)
        Me.tp1.ResumeLayout(False)
        Me.paviso1.ResumeLayout(False)
        Me.paviso1.PerformLayout()
        Me.tp2.ResumeLayout(False)
        Me.paviso2.ResumeLayout(False)
        Me.paviso2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TBC As System.Windows.Forms.TabControl
    Friend WithEvents tp1 As System.Windows.Forms.TabPage
    Friend WithEvents wbNoticias As System.Windows.Forms.WebBrowser
    Friend WithEvents paviso1 As System.Windows.Forms.Panel
    Friend WithEvents a2 As System.Windows.Forms.Label
    Friend WithEvents a1 As System.Windows.Forms.Label
    Friend WithEvents tcontrol As System.Windows.Forms.Timer
    Friend WithEvents tp2 As System.Windows.Forms.TabPage
    Friend WithEvents wbUpdates As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents paviso2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
