Public Class elemPopUp

    Const MIN_H = 34
    Const MAX_H = 106

    Public Sub New(ByVal t As String, ByVal fil As String, ByVal img As String, ByVal gen As String, ByVal mostrarAmpliado As Boolean)

        InitializeComponent()
        titulo1.Text = t : titulo2.Text = t
        titulo1.ForeColor = Color.Blue : titulo2.ForeColor = Color.Blue
        Me.Tag = fil : genero.Text = gen

        tiempo.Text = Sistema.GET_TIEMPO_DE_JUEGO_STR(fil)

        ' The button state set here is read again by ejecutar to choose between the "not
        ' installed" notice and criticalError.
        If My.Computer.FileSystem.FileExists(fil) Or fil.StartsWith("steam://") Then btnExec.Enabled = True : btnExec.Text = "Ver ficha" _
        Else btnExec.Enabled = False : btnExec.Text = "No instalado"

        If mostrarAmpliado Then ampliar() Else reducir()
        Try
            ' Backslashes become the platform separator so Windows-style paths load elsewhere. If
            ' loading fails, nd.png from Sistema.d_caratulas is tried, and if that also fails the
            ' preview is left empty.
            preview.Load(img.Replace("\", IO.Path.DirectorySeparatorChar))
        Catch ex As Exception
            Try
                preview.Load((Sistema.d_caratulas & "nd.png").Replace("\", IO.Path.DirectorySeparatorChar))
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

    Private Sub titulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titulo1.Click, _
        genero.Click, titulo2.Click, tiempo.Click
        ejecutar(True)
    End Sub

    Public Sub ampliar()
        Me.Height = MAX_H
        titulo1.Visible = False : titulo2.Visible = True
        preview.Visible = True : genero.Visible = True : tiempo.Visible = True
    End Sub
    Public Sub reducir()
    End Sub

    Private Sub titulo_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titulo1.MouseEnter, _
        genero.MouseEnter, titulo2.MouseEnter, tiempo.MouseEnter

        titulo1.ForeColor = Color.Green : titulo2.ForeColor = Color.Green
    End Sub

    Private Sub titulo_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titulo1.MouseLeave, _
        genero.MouseLeave, titulo2.MouseLeave, tiempo.MouseLeave
        titulo1.ForeColor = Color.Blue : titulo2.ForeColor = Color.Blue
    End Sub

    Private Sub btnExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExec.Click
        ejecutar(True)
    End Sub

    Private Sub preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preview.Click
        ejecutar(True)
    End Sub

    ''' <summary>
    ''' The path is checked again at click time. If it fails here or throws, and avisar is True, a
    ''' disabled button gives the "not installed" notice, while an enabled one (the item was present
    ''' at construction) calls criticalError.
    ''' </summary>
    Public Sub ejecutar(ByVal avisar As Boolean)
        Dim fil As String = ""
        Try
            fil = Me.Tag.ToString()
            If My.Computer.FileSystem.FileExists(fil) Or fil.StartsWith("steam://") Then
                Sistema.SOLICITUD_FICHA = fil
            ElseIf avisar Then
                If Not btnExec.Enabled Then Sistema.mybox(3, "AVISO", "El elemento seleccionado, NO se encuentra instalado.") Else Sistema.criticalError()
            End If
        Catch ex As Exception
            If avisar Then
                If Not btnExec.Enabled Then Sistema.mybox(3, "AVISO", "El elemento seleccionado, NO se encuentra instalado.") Else Sistema.criticalError()
            End If
        End Try
    End Sub

    Private Sub elemPopUp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseEnter, _
        titulo1.MouseEnter, btnExec.MouseEnter, genero.MouseEnter, preview.MouseEnter, titulo2.MouseEnter, tiempo.MouseEnter
        Sistema.SOLICITUD_REINICIAR_CONT_AUTO_HIDE = True : activarme()
    End Sub

    Public Sub activarme()
        Me.Focus()
    End Sub
End Class
