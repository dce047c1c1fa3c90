Public Class soporte
    'Esta función sólo sirve para que al abrir el formulario se carguen unas webbrowsers
    Sub noticiasYupdates()
        If My.Computer.Network.IsAvailable = True Then 'SI HAY ACCESO A INTERNET
            wbNoticias.Navigate("http://www.productora.example/servicios/noticias/loading.html")
            wbUpdates.Navigate("http://www.productora.example/servicios/noticias/prometeo/loading.html")
        Else
        End If
    End Sub
    'Esta función comprueba si hay red cada x segundos
    Sub evaluar_red()
        If My.Computer.Network.IsAvailable = True Then 'SI HAY ACCESO A INTERNET
            TBC.Enabled = True
            wbNoticias.Visible = True
            wbUpdates.Visible = True
            paviso1.Visible = False
            paviso2.Visible = False
        Else 'SI NO HAY INTERNET
            SelectTab("news")
            TBC.Enabled = False
            wbNoticias.Visible = False
            wbUpdates.Visible = False
            a1.ForeColor = System.Drawing.Color.Pink
            a1.Text = idioma.traducir("Imposible acceder al servidor.", False)
            a2.Text = idioma.traducir("No se puede contactar con el servidor no hay acceso a la red.", False)
            If TBC.SelectedIndex = 0 Then
                paviso1.Visible = True
            Else
                paviso2.Visible = True
            End If
        End If
    End Sub
    'Esta función sólo sirve para poder seleccionar cualquier pestaña externamente. Su uso es Soporte.selecttab("news") o soporte.selecttab("log")
    Sub SelectTab(ByVal tab As String)
        tab = tab.ToLower
        If tab = "news" Then
            Me.TBC.SelectedIndex = 0
        ElseIf tab = "log" Then
            Me.TBC.SelectedIndex = 1
        Else
            Me.TBC.SelectedIndex = 0
        End If
    End Sub
    Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
        Call evaluar_red()
    End Sub

    Private Sub soporte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        noticiasYupdates()
    End Sub
End Class
