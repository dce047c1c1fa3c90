''' <summary>
''' Shows a grid of clickable thumbnail PictureBoxes and keeps them laid out in rows. añadirImagen
''' loads each image and stores "name·genre·file" in its Tag, then hacerZoom or galeriaZoom places
''' the thumbnails. In modoDesarrollador a thumbnail can be dragged: MouseDown, MouseMove and
''' MouseUp share the drag fields, and on release the thumbnail is briefly tagged with a fourth
''' field so reordenarMiniaturas can put it back, after which hacerZoom(TAM_ZOOM) lays the grid out
''' again. Clicks and hovering pass their results on only through the shared SOLICITUD_FICHA and
''' SOLICITUD_MARQUESINA values.
''' </summary>
Public Class parrilla

    Public TAM_ZOOM As Integer = 0

    Private Moviendose As Boolean = False
    ''' <summary>
    ''' Set on the first MouseMove of a drag, once the grab offset has been captured, and cleared on
    ''' MouseUp.
    ''' </summary>
    Private PrimerMov As Boolean = False
    Private posicionInicialCursorX = 0
    Private posicionInicialCursorY = 0

    Public Sub borrarPanel()
        ' Runs backwards because disposing a control removes it from Controls, which would shift
        ' the indexes of the controls still to be visited.
        For i As Integer = Me.Controls.Count - 1 To 0 Step -1
            Dim c As Control = Me.Controls(i)
            If TypeOf c Is PictureBox AndAlso CType(c, PictureBox).Image IsNot Nothing Then CType(c, PictureBox).Image.Dispose()
            c.Dispose()
        Next
        Me.Controls.Clear()
    End Sub

    Public Sub añadirImagen(ByVal img As String, ByVal fileASO As String, ByVal nombreJuego As String, ByVal genJuego As String, Optional ByVal sizeW As Integer = 0, Optional ByVal sizeH As Integer = 0)
        Try
            Dim miniatura As PictureBox = New PictureBox()
            ' Backslashes become the platform separator. If loading fails, the Catch skips the
            ' rest, so the thumbnail is never added.
            miniatura.Load(img.Replace("\", IO.Path.DirectorySeparatorChar))
            Application.DoEvents()
            Threading.Thread.Sleep(1)

            ' The fields are read back by position: 0 is the name, 1 the genre and 2 the file,
            ' which is passed on when the thumbnail is clicked.
            miniatura.Tag = nombreJuego & "·" & genJuego & "·" & fileASO

            If sizeW = 0 Then sizeW = TAMAÑO_GLOBAL
            If sizeH = 0 Then sizeH = TAMAÑO_GLOBAL
            miniatura.Width = sizeW
            miniatura.Height = sizeH

            miniatura.Cursor = Cursors.Hand
            miniatura.SizeMode = PictureBoxSizeMode.StretchImage
            miniatura.BackgroundImageLayout = ImageLayout.Stretch
            miniatura.BorderStyle = BorderStyle.None
            miniatura.BackColor = COLOR_FONDO_IMAGEN

            AddHandler miniatura.MouseClick, AddressOf MINIATURA_MouseClick
            AddHandler miniatura.MouseEnter, AddressOf MINIATURA_MouseEnter
            AddHandler miniatura.MouseLeave, AddressOf MINIATURA_MouseLeave

            AddHandler miniatura.MouseDown, AddressOf MINIATURA_MouseDown
            AddHandler miniatura.MouseUp, AddressOf MINIATURA_MouseUp
            AddHandler miniatura.MouseMove, AddressOf MINIATURA_MouseMove

            Me.Controls.Add(miniatura)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub MINIATURA_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If modoDesarrollador Then
            Moviendose = True
        End If
    End Sub

    Private Sub MINIATURA_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If modoDesarrollador Then
            Dim MINIATURA As PictureBox = CType(sender, PictureBox)

            Moviendose = False
            PrimerMov = False

            ' The extra fourth field marks this thumbnail for reordenarMiniaturas. If TAM_ZOOM is
            ' still 0, hacerZoom throws on Mod by zero and the layout is left unchanged.
            MINIATURA.Tag &= ("·X")
            reordenarMiniaturas()
            hacerZoom(TAM_ZOOM)

            Dim tab As String()
            Try
                tab = MINIATURA.Tag.ToString.Split("·")
                ' Trims the Tag back to its three fields so the marker does not reach the click
                ' and hover handlers.
                MINIATURA.Tag = tab(0) & "·" & tab(1) & "·" & tab(2)

            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub MINIATURA_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If modoDesarrollador Then

            Try
                Dim MINIATURA As PictureBox = CType(sender, PictureBox)
                If Moviendose Then

                    If Not PrimerMov Then
                        PrimerMov = True
                        posicionInicialCursorX = e.X
                        posicionInicialCursorY = e.Y
                    End If


                    ' Keeps the grab point under the cursor. For example, grabbed at (20,30) with
                    ' the control at (100,100), a move to e=(25,30) puts it at (105,100).
                    Dim Posicion As New Point((e.X + MINIATURA.Location.X) - posicionInicialCursorX, (e.Y + MINIATURA.Location.Y) - posicionInicialCursorY)
                    MINIATURA.Location = Posicion

                    MINIATURA.BringToFront()
                    MINIATURA.Refresh()
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Public Sub reordenarMiniaturas()

        Try
            Dim p As New Panel
            Dim conts As Integer = 0
            Dim conts2 As Integer = 0
            Dim conts3 As Integer = -1
            Dim miniatura As PictureBox = New PictureBox
            Dim MINI As PictureBox = New PictureBox

            ' Adding a control to p removes it from Me.Controls, so this loop drains the
            ' collection. After the marked thumbnail is found, conts becomes 1 and later reads
            ' skip it. Once it is the only one left, Item(1) throws and the fallback picks it up,
            ' and it then goes into p as well because conts3 is already set.
            While Me.Controls.Count > 0
                Dim actual As PictureBox
                Try
                    actual = CType(Me.Controls.Item(conts), PictureBox)
                Catch ex As Exception
                    actual = CType(Me.Controls.Item(0), PictureBox)
                End Try

                Dim tab As String() = actual.Tag.ToString.Split("·")

                If tab.Length = 4 And conts3 = -1 Then
                    ' conts3 records the loop count at which the marked thumbnail was seen. The
                    ' second loop uses it as the point at which to add MINI back.
                    conts3 = conts2
                    MINI = actual
                    conts += 1
                Else
                    miniatura = actual
                    p.Controls.Add(miniatura)
                End If

                conts2 += 1
            End While

            Me.Controls.Clear()

            Application.DoEvents()

            conts2 = 0
            While p.Controls.Count > 0

                Dim actual As PictureBox = CType(p.Controls.Item(0), PictureBox)
                If conts2 = conts3 And conts3 <> -1 Then
                    ' Adding MINI here also removes it from p, so it is not added a second time.
                    Me.Controls.Add(MINI)
                    conts3 = -1
                Else
                    miniatura = actual
                    Me.Controls.Add(miniatura)
                End If
                conts2 += 1
            End While
            Me.Refresh()
            p.Controls.Clear()
            p.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Public Sub hacerZoom(ByVal z As Integer)

        Try
            Me.AutoScrollPosition = New Point(0, 0)

            Dim conts As Integer = 0
            Dim conts2 As Integer = 0

            Dim AbsisasX = 10
            Dim AbsisasY = 10

            Dim anchoParrilla = Me.Width
            ' The leftover width is split to centre the rows. For example, a width of 530 and
            ' z=100 give margen 30 and 5 per row at X = 15, 115, … 415, with rows 110 apart
            ' starting at Y 10.
            Dim margen As Integer = anchoParrilla Mod z
            anchoParrilla -= margen
            Dim maxImgPorFila As Integer = anchoParrilla / z

            For Each MINIATURA As PictureBox In Me.Controls

                If (conts2 = maxImgPorFila) Then
                    conts2 = 0
                    AbsisasY += (10 + z)
                End If

                AbsisasX = (margen / 2) + conts2 * z

                MINIATURA.Width = z
                MINIATURA.Height = z
                MINIATURA.Location = New Point(AbsisasX, AbsisasY)

                conts += 1
                conts2 += 1

                Me.Focus()
            Next
            Me.Refresh()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Works like hacerZoom but with separate width and height, and a 5-pixel gap between rows. A w
    ''' of 0 throws on Mod and is swallowed, leaving the layout unchanged.
    ''' </summary>
    Public Sub galeriaZoom(ByVal w As Integer, ByVal h As Integer)

        Try
            Me.AutoScrollPosition = New Point(0, 0)

            Dim conts As Integer = 0
            Dim conts2 As Integer = 0

            Dim AbsisasX = 10
            Dim AbsisasY = 10

            Dim anchoParrilla = Me.Width
            Dim margen As Integer = anchoParrilla Mod w
            anchoParrilla -= margen
            Dim maxImgPorFila As Integer = anchoParrilla / w

            For Each MINIATURA As PictureBox In Me.Controls

                If (conts2 = maxImgPorFila) Then
                    conts2 = 0
                    AbsisasY += (5 + h)
                End If

                AbsisasX = (margen / 2) + conts2 * w

                MINIATURA.Width = w
                MINIATURA.Height = h
                MINIATURA.Location = New Point(AbsisasX, AbsisasY)

                conts += 1
                conts2 += 1

                Me.Focus()
            Next
            Me.Refresh()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MINIATURA_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        Try
            Dim MINIATURA As PictureBox = CType(sender, PictureBox)
            Dim tab As String() = MINIATURA.Tag.ToString.Split("·")
            Dim tipo As String = ""
            ' Only a parent Tag of "galeria", compared case-insensitively, opens the dialog. A
            ' missing Tag falls back to the ficha request.
            Try : tipo = Me.Tag.ToString.ToLower : Catch ex As Exception : tipo = "" : End Try
            If tipo = "galeria" Then
                Dim gal = New galeria(tab(2))
                gal.ShowDialog()
                gal.Dispose()
            Else
                SOLICITUD_FICHA = tab(2)
            End If

        Catch ex As Exception
            ' A Tag with fewer than three fields also ends up here.
            criticalError()
        End Try

    End Sub

    Private Sub MINIATURA_MouseEnter(sender As Object, e As System.EventArgs)
        solicitudMarquesinaActivada = True
        Try
            Dim MINIATURA As PictureBox = CType(sender, PictureBox)
            Dim tab As String() = MINIATURA.Tag.ToString.Split("·")
            ' Shows "name (genre)". If the Tag cannot be split into at least two fields, the
            ' marquee is blanked instead.
            SOLICITUD_MARQUESINA = tab(0) & " (" & tab(1) & ")"
        Catch ex As Exception
            SOLICITUD_MARQUESINA = " "
        End Try
    End Sub

    Private Sub MINIATURA_MouseLeave(sender As Object, e As System.EventArgs)
        SOLICITUD_MARQUESINA = " "
    End Sub

End Class
