''' <summary>The program's data files, kept with its own AES and DES.</summary>
Public Class DatosTests

    <Fact>
    Public Sub LosGenerosSeGuardanCifradosYVuelvenUnoPorLinea()
        BorrarDatos()
        Dim editor As New ListBox
        editor.Items.AddRange({"Acción", "Rol", "Puzzle"})
        Assert.True(Sistema.guardarListaGeneros(editor))
        Assert.DoesNotContain("ROL", File.ReadAllText(Sistema.f_generos))

        Dim leidos As New ListBox
        Sistema.cargarListaGeneros(leidos, False, False, -1)
        Assert.Equal({"ACCIÓN", "ROL", "PUZZLE"}, leidos.Items.Cast(Of String).ToArray())
    End Sub

    <Fact>
    Public Sub UnFicheroDeGenerosCifradoConOtraClaveDaLosGenerosDeSiempre()
        BorrarDatos()
        File.WriteAllText(Sistema.f_generos, AES.CicloEncriptar("ROL", "otra clave", 1))
        Dim leidos As New ListBox
        Sistema.cargarListaGeneros(leidos, False, False, -1)
        Assert.Contains("PUZZLE", leidos.Items.Cast(Of String))
        Assert.True(leidos.Items.Count > 20)
    End Sub

    <Fact>
    Public Sub ElModoDeLanzamientoSeRecuerdaParaCadaEntrada()
        BorrarDatos()
        Sistema.guardarOpcionesLanzamiento("/juegos/Alfa/alfa.exe", 2)
        Sistema.guardarOpcionesLanzamiento("/juegos/Beta/beta.exe", 1)
        Sistema.guardarOpcionesLanzamiento("/juegos/Gamma/gamma.exe", 2)
        Assert.Equal(2, Sistema.cargarOpcionesLanzamiento("/juegos/Alfa/alfa.exe"))
        Assert.Equal(1, Sistema.cargarOpcionesLanzamiento("/juegos/Beta/beta.exe"))
        Assert.Equal(2, Sistema.cargarOpcionesLanzamiento("/juegos/Gamma/gamma.exe"))
    End Sub

    <Fact>
    Public Sub LasSolicitudesDeCaratulaSeRecuerdan()
        BorrarDatos()
        Sistema.añadirSolicitudCaratula("Doom")
        Sistema.añadirSolicitudCaratula("Portal")
        Assert.True(Sistema.existeSolicitudCaratula("DOOM"))
        Assert.True(Sistema.existeSolicitudCaratula("portal"))
        Assert.False(Sistema.existeSolicitudCaratula("Halo"))
        Assert.False(Sistema.existeSolicitudCaratula("Port"))
    End Sub

    <Fact>
    Public Sub UnaDescargaFallidaNoBorraElFicheroQueHabia()
        Dim destino As String = Path.GetTempFileName()
        File.WriteAllText(destino, "lista")
        Using d As New myDownloadDialog("http://127.0.0.1:9/lista.txt", destino, True, True, True)
            Assert.Equal(DialogResult.Cancel, d.ShowDialog())
        End Using
        Assert.Equal("lista", File.ReadAllText(destino))
    End Sub

    <Fact>
    Public Sub LaContrasenaDelCibercafeVuelveDelFicheroDeConfiguracion()
        BorrarDatos()
        Sistema.fileDATOS = Sistema.f_juegos
        ' Un fichero anterior guarda la contraseña cifrada con la clave del programa.
        Dim cifrada As String = DES.CicloEncriptar("Clave=Secreta", "www.vendor.example", 1)
        Dim confirmaciones As Integer = 0
        Using d As New Dialogos, m As New main
            m.guardarCfg()
            File.WriteAllText(Sistema.f_cfg, Text.RegularExpressions.Regex.Replace(File.ReadAllText(Sistema.f_cfg), "ControlVector=[0-9a-f:]*", "ControlVector=" & cifrada))
            For vuelta As Integer = 1 To 2
                Sistema.CIBER_ADM_PASS = ""
                d.Responder(Of ningunjuego)(Sub(n) n.DialogResult = DialogResult.OK)
                m.cargarCfg()
                d.Responder(Of passBox)(Sub(p)
                                            p.pass.Text = "Clave=Secreta"
                                            p.DialogResult = DialogResult.OK
                                        End Sub)
                d.Responder(Of myMsgBox)(Sub(b)
                                             If b.mensaje.Text.Contains("desactivar") Then confirmaciones += 1
                                             b.DialogResult = DialogResult.Cancel
                                         End Sub)
                m.desactivarModoCiber()
                m.guardarCfg()
                Assert.DoesNotContain(cifrada, File.ReadAllText(Sistema.f_cfg))
            Next
            Assert.Equal(2, confirmaciones)
            Assert.Empty(d.Inesperados)
        End Using
        Sistema.CIBER_ADM_PASS = ""
    End Sub

End Class
