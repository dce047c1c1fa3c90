' A movable dialog lists titles in a checked list box, each tied to a lowercased file key, and
' deletes the checked ones on acceptance. Callers clear it with borrarLista and fill it with add,
' which keeps the list box and two parallel ArrayLists in step. Accepting asks for confirmation
' through mybox, passes each checked pair to actualizarFICHA, removes it from all three lists and
' returns OK. The close button returns Cancel, and dragging the title or pmenu1 moves the form
' through shared mouse flags.
Imports System.Windows.Forms
Imports System.Drawing

Public Class delPanel

    ''' <summary>
    ''' Moviendose is true while a mouse button is held on a drag area; PrimerMov records that the
    ''' grab offset has been captured for the current drag.
    ''' </summary>
    Dim Moviendose As Boolean = False
    Dim PrimerMov As Boolean = False
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

    ''' <summary>
    ''' listaT holds titles and listaF the matching files, so the same index refers to one entry in
    ''' both.
    ''' </summary>
    Dim listaT As New ArrayList
    Dim listaF As New ArrayList

   

    ' -- MOVER EL FORMULARIO
    Private Sub arrastre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseDown, pmenu1.MouseDown
        Moviendose = True
    End Sub

    Private Sub arrastre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseUp, pmenu1.MouseUp
        Moviendose = False
        PrimerMov = False
    End Sub


    Private Sub arrastre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulo.MouseMove, pmenu1.MouseMove
        MoveForm(e)
    End Sub

    Sub MoveForm(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Moviendose = True Then
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e.X is relative to the dragged control, which moves with the form, so adding the
                ' cursor's offset from the grab point follows the mouse: grabbed at X=10, an event
                ' at e.X=15 moves the form 5 pixels right.
                Me.Location = New System.Drawing.Point(e.X + Location.X - posicionInicialCursorX, e.Y + Location.Y - posicionInicialCursorY)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub cerrar()
        ' On a modally shown form, setting DialogResult closes it and returns Cancel to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
            ' Restoring from maximized also recenters the form on the screen.
            CenterToScreen()
        Else
            WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    '-----------------------------------------------------

    Private Sub btncls_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        Me.btnClose.BackgroundImage = Me.icls1.BackgroundImage
    End Sub

    Private Sub btncls_Mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        Me.btnClose.BackgroundImage = Me.icls0.BackgroundImage
    End Sub
    '----------------------------------------------------------------------------

    Private Sub delPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub borrarLista()
        listaF.Clear()
        listaT.Clear()
        lista_elems.Items.Clear()
    End Sub

    Public Sub add(ByVal titulo As String, ByVal fileAso As String)
        ' The file is lowercased before the lookup, so files differing only in case count as
        ' duplicates and are skipped; repeated titles are still accepted.
        fileAso = fileAso.ToLower
        Dim pos As Integer = listaF.IndexOf(fileAso)

        If pos <> -1 Then Exit Sub

        listaF.Add(fileAso)
        listaT.Add(titulo)

        Me.lista_elems.Items.Add(titulo)

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim i, j As Integer
        Dim t2, t As String


        ' Nothing is deleted and the dialog stays open unless mybox returns True.
        If mybox(4, "AVISO", "¿Deseas eliminar los elementos seleccionados de tu colección?") = True Then
            i = 0
            ' After each removal the scan restarts at 0, because RemoveAt shifts later items down;
            ' unchecked items just advance i.
            While i < lista_elems.Items.Count
                If lista_elems.GetItemChecked(i) = True Then

                    For j = 0 To listaT.Count - 1
                        t2 = lista_elems.Items(i).ToString
                        t = listaT(j).ToString

                        ' Titles match case-insensitively, and only the first matching entry in
                        ' listaT is handled.
                        If t.ToLower = t2.ToLower Then
                            Dim t3 As String = CType(listaT(j), String)
                            Dim f3 As String = CType(listaF(j), String)
                            actualizarFICHA(t3, f3, f3, "", "", True)
                            lista_elems.Items.RemoveAt(i)
                            listaT.RemoveAt(j)
                            listaF.RemoveAt(j)
                            Exit For
                        End If

                    Next

                    i = 0
                Else
                    i = i + 1
                End If
            End While
            ' OK is returned after confirmation even when no items were checked.
            Me.DialogResult = Windows.Forms.DialogResult.OK
          
        End If


    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim i As Integer

        ' Checks every item in the list.
        For i = 0 To lista_elems.Items.Count - 1
            lista_elems.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim i As Integer

        ' Clears the check from every item.
        For i = 0 To lista_elems.Items.Count - 1
            lista_elems.SetItemChecked(i, False)
        Next
    End Sub


End Class
