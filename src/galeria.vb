' Shows one image file in a form the user drags by pressing on pmenu1 or titulo. The mouse
' handlers share Moviendose and PrimerMov. MouseDown enables dragging, the first MouseMove stores
' the grab point, later moves shift the form, and MouseUp resets both flags.
Imports System.Windows
Imports Phoenix.Windows.Forms

Public Class galeria
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseDown, titulo.MouseDown
        Me.Moviendose = True
    End Sub
    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseUp, titulo.MouseUp
        Me.Moviendose = False
        ' Clearing PrimerMov makes the next drag store a fresh grab point.
        Me.PrimerMov = False
    End Sub
    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pmenu1.MouseMove, titulo.MouseMove
        Me.MoveForm(e)
    End Sub
    ''' <summary>
    ''' Moviendose stays true while the button is held. PrimerMov is true once the current drag's
    ''' grab point is stored.
    ''' </summary>
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0
    Public Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Me.Moviendose Then
                ' The grab point is relative to the pressed control and is stored once per drag.
                ' The form follows the cursor, so the offset stays constant. Example: grabbed at
                ' (10,5), next event at (14,5), so the form moves 4 pixels right.
                If Not Me.PrimerMov Then
                    Me.PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                Me.Location = New Point(e.X + Me.Location.X - posicionInicialCursorX, e.Y + Me.Location.Y - posicionInicialCursorY)
            End If
        Catch ex As System.Exception
        End Try
    End Sub
    Public Sub New(ByVal fimg As String)
        InitializeComponent()
        ' Backslashes become the platform separator so Windows-style paths resolve elsewhere. Zoom
        ' scales the image to fit and keeps its proportions.
        imagenCargada.Load(fimg.Replace("\", IO.Path.DirectorySeparatorChar))
        imagenCargada.SizeMode = PictureBoxSizeMode.Zoom
    End Sub
    Public Sub cerrar()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then Me.WindowState = FormWindowState.Normal : Me.CenterToScreen() Else Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        Me.cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        ' Hovering shows icls1's image, and leaving restores icls0's.
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub
End Class
