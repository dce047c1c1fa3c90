''' <summary>
''' A movable progress window for a copy operation, with a cancel button. Code holding the form
''' drives two progress bars through resetEstado and cambiarEstado. btn0 sets the public CANCELAR
''' flag, which the form never reads itself. The three mouse handlers share Moviendose, PrimerMov
''' and the grab point, so dragging the form body or the titulo label moves the window.
''' </summary>
Public Class backups
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

    Public CANCELAR As Boolean = False

    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, titulo.MouseDown
        Moviendose = True
    End Sub
    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp, titulo.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, titulo.MouseMove
        Me.MoveForm(e)
    End Sub
    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose = True Then
                ' The first move after a press records the grab point, and MouseUp clears
                ' PrimerMov so the next drag records a new one.
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e holds cursor coordinates relative to the form, so each move shifts Location by
                ' the cursor's distance from the grab point; grabbed at X=10, a move event at X=15
                ' shifts Location.X by 5.
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub New(ByVal tituloVentana As String, ByVal sePuedeCancelar As Boolean)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        titulo.Text = tituloVentana
        ' When cancelling is not allowed, the button shows a notice and is disabled, so CANCELAR
        ' stays False.
        If sePuedeCancelar = False Then
            btn0.Text = idioma.traducir("Esta operación no puede cancelarse.", False)
            btn0.Enabled = False
        End If
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        CANCELAR = True
    End Sub

    Private Sub backups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        resetEstado(3)
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' A barra of 1 or 2 empties that bar and shows a placeholder label; any other value resets
    ''' both bars by recursion.
    ''' </summary>
    Public Sub resetEstado(ByVal barra As Integer)
        If barra = 1 Then
            barra1.Maximum = 1
            barra1.Value = 0
            aviso1.Text = "-----"
        ElseIf barra = 2 Then
            barra2.Maximum = 1
            barra2.Value = 0
            aviso2.Text = "-----"
        Else
            resetEstado(1)
            resetEstado(2)
        End If
    End Sub

    Public Sub cambiarEstado(ByVal barra As Integer, ByVal val1 As Integer, ByVal max1 As Integer, ByVal val2 As Integer, ByVal max2 As Integer)
        Dim porcentaje As Integer
        If barra = 1 Then
            ' Maximum is kept at least 1 and the value is clamped into 0..max, so setting Value
            ' stays in range and the percentage never divides by zero; val1=7 with max1=4 becomes
            ' 4, shown as 100%.
            If max1 < 1 Then max1 = 1
            barra1.Maximum = max1
            If val1 > max1 Then
                val1 = max1
            ElseIf val1 < 0 Then
                val1 = 0
            End If
            barra1.Value = val1

            ' CInt rounds the Double quotient, so 1 of 3 gives 33.33 and shows 33%.
            porcentaje = CInt((val1 * 100) / max1)
            aviso1.Text = idioma.traducir("Copiando archivos (", False) & porcentaje & "%).."
        ElseIf barra = 2 Then
            If max2 < 1 Then max2 = 1
            barra2.Maximum = max2
            If val2 > max2 Then
                val2 = max2
            ElseIf val2 < 0 Then
                val2 = 0
            End If
            barra2.Value = val2

            porcentaje = CInt((val2 * 100) / max2)
            aviso2.Text = idioma.traducir("Total de la copia (", False) & porcentaje & "%).."
        Else
            ' Any other barra updates both bars, each from its own value and maximum pair.
            cambiarEstado(1, val1, max1, val2, max2)
            cambiarEstado(2, val1, max1, val2, max2)
        End If

        ' DoEvents lets pending messages such as repaints and a click on btn0 be processed before
        ' control returns to the caller.
        Application.DoEvents()
    End Sub
End Class
