' Declares the main window's form class as a partial class, holding designer-managed disposal, the
' menu, timer, combo box and picture box fields, and the plain state fields the rest of the class
' relies on. Every field gets its starting value when the form object is created, before the
' constructor body runs InitializeComponent. The WithEvents fields start as Nothing until
' InitializeComponent assigns the real controls, which attaches their Handles-based event
' handlers. Helper objects for statistics, configuration and pop-ups are created once per form
' instance and live as long as it does.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports PhoenixGraphics

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Form disposal run even if disposing the component container
        ' throws, so the window handle and child controls are still released.
        Try
            ' Checking disposing keeps the finalizer path away from managed objects, and the null
            ' check covers a form with no designer components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal must come last, after this class has released what it owns.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field rewires any Handles-bound handlers whenever a new control is assigned
    ''' to it, so replacing one of these at runtime moves its event handling to the new instance.
    ''' </summary>
    Friend WithEvents TodaLaColecciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoloLaParteVisibleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CambiarColorDeFondoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDeFondoPorDefectoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VerImágenesExportadasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÚltimasImágenesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JuegosGratuitosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepMenuRegistrar As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The class holds two timers, this one and tPanelesExternos; which handlers run on each tick
    ''' depends on the Handles clauses bound to them.
    ''' </summary>
    Friend WithEvents tmonitorizacion As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_CIBER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EstadísticasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tPanelesExternos As System.Windows.Forms.Timer
    Friend WithEvents OpcionesAvanzadasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pbuscador As System.Windows.Forms.Panel
    Friend WithEvents busqueda As System.Windows.Forms.ComboBox
    Friend WithEvents btnVerFiltro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lista_generos1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lista_generos0 As System.Windows.Forms.ComboBox
    Friend WithEvents MostrarTodo As System.Windows.Forms.Button
    Friend WithEvents verPrograms As System.Windows.Forms.PictureBox
    Friend WithEvents verGames As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents istats1 As System.Windows.Forms.PictureBox
    Friend WithEvents istats0 As System.Windows.Forms.PictureBox
    Friend WithEvents iP1 As System.Windows.Forms.PictureBox
    Friend WithEvents iJ1 As System.Windows.Forms.PictureBox
    Friend WithEvents iP0 As System.Windows.Forms.PictureBox
    Friend WithEvents iJ0 As System.Windows.Forms.PictureBox

    '-----------CONTROL DE MONITORIZACION DE DETECCION DE NUEVOS ELEMENTOS (NO PUEDEN SER EQUIVALENTES)
    Private CANCELAR_MONITORIZACION As Boolean = False

    '-----------ESTADO DE VISOR EXISTENTE O NO?
    Private OCULTO As Boolean = False
    ''' <summary>
    ''' These flags and counters start as their literal defaults on every new instance of the form,
    ''' so opening a second window does not share their state.
    ''' </summary>
    Private ACTIVO As Boolean = False
    Private contInt As Integer = 0
    Private filtroActivado As Boolean = True
    Private focoListaOff As Boolean = False
    ''' <summary>
    ''' LAST_ZOOM starts at 3 and is stored as an Integer, so any zoom level kept here is a whole
    ''' number.
    ''' </summary>
    Private LAST_ZOOM As Integer = 3
    Private FILTRO_GENERO As String = ""

    '-----------LOS 2 COLORES PARA EL CAPTURADOR
    Private COLOR_FONDO_CAPTURA_DEF As Color = Color.FromArgb(255, 44, 44, 44)
    ''' <summary>
    ''' The current capture colour starts equal to the default one, both opaque with red, green and
    ''' blue at 44, so changing it still leaves the default available to restore.
    ''' </summary>
    Private COLOR_FONDO_CAPTURA As Color = Color.FromArgb(255, 44, 44, 44)

    'ANALISIS ESTADISTICO------------------------------------------
    Dim goGRAFICO As New estadisticas
    ''' <summary>
    ''' Dim at class level declares private instance fields, so these three helpers are created
    ''' alongside the form object and are not shared between forms.
    ''' </summary>
    Dim goCFG As New configuration
    Dim goPopUp As New moduloPopUp(True, 0)

    'SISTEMA DE MOVIMIENTO ----------------------------------------
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    ''' <summary>
    ''' These two fields have no As clause, and field declarations do not infer types, so they are
    ''' Object holding a boxed Integer 0.
    ''' </summary>
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0
    ''' <summary>
    ''' Movement state starts with no drag in progress and the window not marked as maximized.
    ''' </summary>
    Dim MAXIMIZADO As Boolean = False

    'SUBCONTROL PARA LA MARQUESINA
    Dim tmarquesinaCONT As Integer = 0
    ''' <summary>
    ''' The marquee counters start at zero with an empty message, so nothing is pending when the
    ''' form opens.
    ''' </summary>
    Dim tmarquesinaSEGS As Integer = 0
    Dim tmarquesinaMENS As String = ""
    Dim tmarquesinaHIDE As Boolean = False

    'PARA PASAR UNA LISTA COMO PARÁMETRO
    Private M_ID As String = ""
    ''' <summary>
    ''' Long counters allow element totals past the Integer range of about 2.1 billion.
    ''' </summary>
    Private T_TOTAL_ELEMENTO As Long = 0
    Private T_ACTUAL_ELEMENTO As Long = 0

    ''' <summary>
    ''' Field initializers have already run by the time InitializeComponent is called, so designer
    ''' setup code can read the default colours and flags above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
