''' <summary>
''' A dialog for editing the genre list held in lista_generos: Load fills it, the links add, remove,
''' clear, reload or restore the default entries, and aceptar writes it out through
''' guardarListaGeneros before closing with OK, while cerrar closes with Cancel. Dragging titulo or
''' pmenu1 moves the window: MouseDown sets Moviendose, the first MouseMove records the grab point,
''' later moves shift Location by that point, and MouseUp resets both flags. evalcampos re-enables
''' the delete and save links after every selection or text change. Edits live only in the list
''' control until aceptar saves them.
''' </summary>
Public Class editorGeneros
    ''' <summary>
    ''' True between MouseDown and MouseUp on a drag handle; MoveForm does nothing while it is
    ''' False.
    ''' </summary>
    Dim Moviendose As Boolean = False
    ''' <summary>
    ''' Marks that the grab point of the current drag has been captured, so it is taken only once
    ''' per drag.
    ''' </summary>
    Dim PrimerMov As Boolean = False
    ''' <summary>
    ''' Cursor position inside the dragged control at the first move of a drag, kept for the rest of
    ''' the drag.
    ''' </summary>
    Dim posicionInicialCursorX = 0
    Dim posicionInicialCursorY = 0

    ''' <summary>
    ''' Only raises the flag; the grab point is taken on the first MouseMove, not here.
    ''' </summary>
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
            If Moviendose Then
                If PrimerMov = False Then
                    PrimerMov = True
                    posicionInicialCursorX = e.X
                    posicionInicialCursorY = e.Y
                End If
                ' e is relative to the control, which moves with the form. Grab at X=10, form at
                ' X=200, cursor moves to X=15: new X = 15+200-10 = 205, so the grab point stays
                ' under the cursor.
                Me.Location = New Point((e.X + Me.Location.X) - posicionInicialCursorX, (e.Y + Me.Location.Y) - posicionInicialCursorY)
            End If
        Catch ex As Exception
            'Nothing
        End Try
    End Sub

    Sub cerrar()
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnMin_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMax_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            ' Returning from maximized also recenters the form.
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub btnCls_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseClick
        cerrar()
    End Sub
    Private Sub btncls_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = icls1.BackgroundImage
    End Sub
    Private Sub btncls_Mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = icls0.BackgroundImage
    End Sub

    Sub aceptar()

        ' An empty list is refused before anything is written.
        If lista_generos.Items.Count > 0 Then
            ' guardarListaGeneros reports success as a Boolean; False goes to criticalError and
            ' the dialog stays open.
            If guardarListaGeneros(Me.lista_generos) Then
                mybox(Msg.information, idioma.traducir("TERMINADO", False), idioma.traducir("La lista de géneros ha sido actualizada con éxito.", False))


                ' Setting DialogResult closes a dialog shown modally.
                DialogResult = Windows.Forms.DialogResult.OK
            Else
                criticalError()
            End If

        Else
            mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Debes agregar al menos un género antes de continuar.", False))
        End If

    End Sub

    Private Sub editorGeneros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarListaGeneros()
    End Sub

    Sub cargarListaGeneros()
        ' Replaces the current items, which is why the reload link asks first when the list is not
        ' empty.
        Sistema.cargarListaGeneros(Me.lista_generos, True, False, -1)
    End Sub

    Private Sub lista_generos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lista_generos.SelectedIndexChanged
        Try
            ' With no selection SelectedIndex is -1 and the lookup throws, so the catch empties
            ' the text box instead.
            tNOMBRE.Text = lista_generos.Items(lista_generos.SelectedIndex).ToString
        Catch ex As Exception
            tNOMBRE.Text = ""
        End Try
        evalcampos()



    End Sub

    Private Sub tNOMBRE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tNOMBRE.TextChanged
        evalcampos()
    End Sub

    Sub evalcampos()
        If lista_generos.SelectedIndex = -1 Then
            btnDel.Enabled = False
        Else
            btnDel.Enabled = True
        End If
        If tNOMBRE.Text = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub
    Private Sub btnDel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnDel.LinkClicked
        Try
            Dim idx = lista_generos.SelectedIndex
            ' With nothing selected RemoveAt(-1) throws and is ignored; evalcampos keeps the link
            ' disabled in that case.
            lista_generos.Items.RemoveAt(idx)
        Catch ex As Exception
            'nothing
        End Try


    End Sub

    Private Sub btnSave_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnSave.LinkClicked
        Try
            ' These two names are refused as typed, before any cleaning.
            If tNOMBRE.Text = idioma.traducir("TODOS", False) Or tNOMBRE.Text = "*" Then
                mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("El género indicado no es valido.", False))
                Exit Sub
            End If

            ' Each write to Text raises TextChanged and so reruns evalcampos.
            While tNOMBRE.Text.Contains("·")
                tNOMBRE.Text = tNOMBRE.Text.Replace("·", "")
            End While

            While tNOMBRE.Text.Contains("(")
                tNOMBRE.Text = tNOMBRE.Text.Replace("(", " ")
            End While
            While tNOMBRE.Text.Contains(")")
                tNOMBRE.Text = tNOMBRE.Text.Replace(")", " ")
            End While
            While tNOMBRE.Text.Contains("*")
                tNOMBRE.Text = tNOMBRE.Text.Replace("*", " ")
            End While
            ' A single Replace of "  " can leave doubles, so it loops: "   " becomes "  " and then
            ' " ". Example: "Rock (clásico)" ends as "Rock clásico " with its trailing space kept.
            While tNOMBRE.Text.Contains("  ")
                tNOMBRE.Text = tNOMBRE.Text.Replace("  ", " ")
            End While

            ' Items.Contains uses string equality, so names differing only in case are both added;
            ' a name reduced to spaces, such as "(*)", is dropped.
            If tNOMBRE.Text.Trim <> "" AndAlso Not lista_generos.Items.Contains(tNOMBRE.Text) Then
                lista_generos.Items.Add(tNOMBRE.Text)
            End If

        Catch ex As Exception
            'Nothing
        End Try

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        If lista_generos.Items.Count > 0 Then
            ' Asks for confirmation only when there is something to lose; the list is reloaded
            ' only when mybox returns True.
            If mybox(4, idioma.traducir("AVISO", False), idioma.traducir("¿Deseas recargar la lista de géneros?", False) + vbCr + vbCr + idioma.traducir("NOTA: Se perderá cualquier cambio realizado.", False)) Then
                cargarListaGeneros()
            End If
        Else
            cargarListaGeneros()
        End If


    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        If lista_generos.Items.Count > 0 Then
            If mybox(4, idioma.traducir("AVISO", False), idioma.traducir("¿Deseas restaurar la lista de géneros por defecto?", False)) Then
                ' Restores the defaults into the control only; nothing is saved until aceptar.
                cargarListaGenerosDef(lista_generos)
            End If
        Else
            cargarListaGenerosDef(lista_generos)
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        If lista_generos.Items.Count > 0 Then
            If mybox(4, idioma.traducir("AVISO", False), idioma.traducir("¿Deseas borrar todos los géneros?", False) + vbCr + vbCr + idioma.traducir("NOTA: Los cambios no se guardarán hasta que hagas clic en 'Aceptar'.", False)) Then
                ' Clearing is not saved until aceptar, which then refuses an empty list.
                lista_generos.Items.Clear()
            End If
        End If

    End Sub

    Private Sub btnAceptar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        aceptar()
    End Sub
End Class
