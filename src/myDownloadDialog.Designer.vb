<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class myDownloadDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(myDownloadDialog))
        Me.lSPEED = New System.Windows.Forms.Label()
        Me.lSIZE = New System.Windows.Forms.Label()
        Me.progreso = New System.Windows.Forms.ProgressBar()
        Me.BGW = New System.ComponentModel.BackgroundWorker()
        Me.lTOTAL = New System.Windows.Forms.Label()
        Me.titulo = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lSPEED
        '
        Me.lSPEED.BackColor = System.Drawing.Color.Transparent
        Me.lSPEED.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSPEED.Location = New System.Drawing.Point(20, 115)
        Me.lSPEED.Name = "lSPEED"
        Me.lSPEED.Size = New System.Drawing.Size(297, 18)
        Me.lSPEED.TabIndex = 1
        Me.lSPEED.Text = "Velocidad de descarga:"
        '
        'lSIZE
        '
        Me.lSIZE.BackColor = System.Drawing.Color.Transparent
        Me.lSIZE.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSIZE.Location = New System.Drawing.Point(20, 92)
        Me.lSIZE.Name = "lSIZE"
        Me.lSIZE.Size = New System.Drawing.Size(297, 18)
        Me.lSIZE.TabIndex = 2
        Me.lSIZE.Text = "Tamaño del archivo:"
        '
        'progreso
        '
        Me.progreso.Location = New System.Drawing.Point(23, 61)
        Me.progreso.Name = "progreso"
        Me.progreso.Size = New System.Drawing.Size(294, 23)
        Me.progreso.TabIndex = 3
        '
        'BGW
        '
        Me.BGW.WorkerReportsProgress = True
        Me.BGW.WorkerSupportsCancellation = True
        '
        'lTOTAL
        '
        Me.lTOTAL.BackColor = System.Drawing.Color.Transparent
        Me.lTOTAL.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTOTAL.Location = New System.Drawing.Point(20, 138)
        Me.lTOTAL.Name = "lTOTAL"
        Me.lTOTAL.Size = New System.Drawing.Size(297, 18)
        Me.lTOTAL.TabIndex = 6
        Me.lTOTAL.Text = "Operación no iniciada"
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.BackColor = System.Drawing.Color.Transparent
        Me.titulo.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Gray
        Me.titulo.Location = New System.Drawing.Point(19, 17)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(201, 24)
        Me.titulo.TabIndex = 11
        Me.titulo.Text = "Descargando archivo.."
        '
        'btnCancel
        '
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.Enabled = False
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(23, 189)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(294, 27)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancelar operación"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'myDownloadDialog
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(337, 233)
        Me.Controls.Add(Me.titulo)
        Me.Controls.Add(Me.lTOTAL)
        Me.Controls.Add(Me.progreso)
        Me.Controls.Add(Me.lSIZE)
        Me.Controls.Add(Me.lSPEED)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(337, 233)
        Me.MinimumSize = New System.Drawing.Size(337, 233)
        Me.Name = "myDownloadDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prometeo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lSPEED As System.Windows.Forms.Label
    Friend WithEvents lSIZE As System.Windows.Forms.Label
    Friend WithEvents progreso As System.Windows.Forms.ProgressBar
    Friend WithEvents BGW As System.ComponentModel.BackgroundWorker
    Friend WithEvents lTOTAL As System.Windows.Forms.Label
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
