''' <summary>
''' Splash form that runs startup checks on load and then hands control to the main form. eval_args
''' runs them in a fixed order: exit if another instance is running, warn about low screen
''' resolution, require the licence dialog to be accepted once per user, then renew activation data
''' and check for a required file. iniciar shows the registration status and starts Timer1, which
''' fades the form in and then starts Timer3. Timer3 advances the progress bar and, after a few
''' ticks, hides this form and opens main modally. salida stops both timers and ends the process.
''' </summary>
Public Class logo

    ''' <summary>
    ''' Computer and user names joined by "@", with backslashes removed. It is shown as the user id
    ''' when registered and is passed to AES.CicloEncriptar when the contract file is written.
    ''' </summary>
    Private INFO_LOCAL As String = My.Computer.Name.ToString.Replace("\", "") + "@" + My.User.Name.ToString.Replace("\", "")
    Private d_contrato As String = My.Application.Info.DirectoryPath + "\contrato\"
    ''' <summary>
    ''' The file name comes from the user name's hash code with "-" replaced by "0", so a hash of
    ''' -123 gives "0123.ini".
    ''' </summary>
    Private f_contrato As String = d_contrato + My.User.Name.GetHashCode.ToString.Replace("-", "0") + ".ini"

    ''' <summary>
    ''' CONT counts Timer3 ticks. The check comes before the increment, so continuar runs on the
    ''' fifth tick, when CONT is 4 and exceeds MAX.
    ''' </summary>
    Private CONT As Integer = 0
    Private MAX As Integer = 3

    Private PROGRAMA_ACTIVO As Integer = 0

    Private Sub logo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        eval_args()
    End Sub

    Sub eval_args()
        ' check_main comes first so that a second instance exits before showing any dialog.
        check_main()
        check_resolution()
        check_contrato()
        iniciar()
    End Sub

#Region "Comprobaciones previas a la carga del main"

    Sub check_main()

        Try

            PROGRAMA_ACTIVO = 0

            Dim mprocess() As Process
            mprocess = Process.GetProcesses()
            Dim sname As String
            Dim proc As Process

            For Each proc In mprocess
                sname = proc.ProcessName.ToLower
                ' The running copy matches too, so a count of two or more means another instance
                ' exists. Names containing ".vshost" are skipped.
                If sname.Contains("prometeo") And Not sname.Contains(".vshost") Then
                    PROGRAMA_ACTIVO += 1
                End If
            Next

            If PROGRAMA_ACTIVO >= 2 Then
                Sistema.mybox(3, "AVISO", idioma.traducir("El programa ya se encuentra en ejecución.", False))
                salida()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Sub check_resolution()

        Try

            Dim X As Integer = My.Computer.Screen.Bounds.Width
            Dim Y As Integer = My.Computer.Screen.Bounds.Height

            ' Either dimension below the limit triggers the message. It is only a warning (48 is
            ' the exclamation style), and startup continues.
            If X < 1024 Or Y < 768 Then
                MsgBox(idioma.traducir("La resolución de pantalla actual de tu sistema (", False) & X & "x" & Y & idioma.traducir(") es inferior a la recomendada", False) & " (1024x768)." & vbCr & vbCr & _
                       idioma.traducir("Esto puede repercutir en una mala visualización de las ventanas, se recomienda establecer al menos la resolución (1024x768) o una superior.", False), 48, idioma.traducir("AVISO DE RESOLUCIÓN MÍNIMA", False))
            End If

        Catch ex As Exception

        End Try

    End Sub

    Sub check_contrato()

        ' The licence dialog appears only while the file is missing. Declining exits. If the write
        ' fails, the error is ignored and the dialog shows again on the next start.
        If My.Computer.FileSystem.FileExists(f_contrato) = False Then

            Dim ctrNuevo As New licencia
            If ctrNuevo.ShowDialog = Windows.Forms.DialogResult.OK Then

                Try
                    My.Computer.FileSystem.CreateDirectory(d_contrato)
                    Dim sw As New IO.StreamWriter(f_contrato, False, System.Text.Encoding.Default)
                    sw.WriteLine("Licencia de usuario final aceptada a fecha: " & DateTime.Now)
                    sw.WriteLine("Autentificación: " + AES.CicloEncriptar(INFO_LOCAL, "www.productora.example", 1))
                    sw.Close()
                Catch ex As Exception

                End Try

            Else
                salida()
            End If

        End If

    End Sub

#End Region

    Sub iniciar()

        Activacion.renovarLicencia()
        Activacion.renovarServerCom()
        Activacion.renovarGraphics()
        Activacion.renovarShortcuts()

        ' This check runs after the renovar calls, so the file is looked for once they have
        ' finished.
        If My.Computer.FileSystem.FileExists(Sistema.f_serverComm) = False Then
            Sistema.mybox(Msg.err, idioma.traducir("ERROR", False), idioma.traducir("Falta uno de los archivos de ejecución del programa.", False) + vbCr & vbCr + _
                  idioma.traducir("Descarga el programa de nuevo para continuar.", False))
            salida()
        End If

        If Activacion.evaluarLicencia("") Then
            etiq.ForeColor = Color.GreenYellow
            etiq.Text = idioma.traducir("Programa registrado", False)
            user_id.Text = INFO_LOCAL
        Else
            etiq.ForeColor = Color.Orange
            etiq.Text = idioma.traducir("Programa no registrado", False)
            user_id.Text = "xxxx-xxxx-xxxx-xxxxx-xx"
        End If

        ' The form starts transparent and topmost so that Timer1 can fade it in.
        Me.Opacity = 0 : Me.TopMost = True
        Timer1.Enabled = True

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        Application.DoEvents()
        Threading.Thread.Sleep(1)

        P3.Show()

        estado.Text = idioma.traducir("Cargando programa..", False)

        If CONT > MAX Then
            continuar()
        End If

        Try
            ' Once Value passes the bar's maximum, the exception resets it to 0, so the bar wraps
            ' around.
            barra.Value += 1
        Catch ex As Exception
            barra.Value = 0
        End Try

        CONT += 1

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Application.DoEvents()
        Threading.Thread.Sleep(1)

        Try
            ' Each tick adds 0.1. If the assignment throws, the Catch forces full opacity and
            ' stops Timer1.
            Me.Opacity += 0.1
        Catch ex As Exception
            Me.Opacity = 1
            Timer1.Enabled = False
        End Try

        If Me.Opacity = 1 Then
            Timer1.Enabled = False
            Timer3.Enabled = True
        End If

    End Sub

    Sub continuar()

        Timer1.Enabled = False
        Timer3.Enabled = False

        ' main is shown modally. This form is hidden, not closed, so the application stays alive
        ' while main runs.
        Dim main As New main

        Me.Hide()

        main.ShowDialog()

    End Sub

    #Region "Controles del formulario"

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        abrirRuta("http://www.productora.example")
    End Sub

    Private Sub Label1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseHover
        Label1.ForeColor = Color.GreenYellow
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = Color.White
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        salida()
    End Sub

    #End Region

    ''' <summary>
    ''' End terminates the process at once, so no code after a call to salida ever runs.
    ''' </summary>
    Sub salida()
        Timer1.Enabled = False
        Timer3.Enabled = False
        End
    End Sub

End Class
