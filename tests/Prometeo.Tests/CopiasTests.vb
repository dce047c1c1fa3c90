''' <summary>Backups: what a copy keeps, and what the restore window counts.</summary>
Public Class CopiasTests

    <Fact>
    Public Sub UnaCopiaGuardaLasCaratulasDeLaColeccion()
        BorrarDatos()
        Imagen(Sistema.d_caratulas & "caratulas\alfa.png")
        File.WriteAllText(Sistema.f_juegos, "Alfa·/juegos/alfa.exe·caratulas\alfa·ROL" & vbCrLf)
        Using d As New Dialogos
            Sistema.MakeBackup(False, True)
            Assert.Empty(d.Inesperados)
        End Using
        Assert.True(File.Exists(Sistema.d_backups.Replace("\", "/") & "backup_diario/images/caratulas/alfa.png"))
    End Sub

    <Fact>
    Public Sub LaVentanaDeRestaurarCuentaLasEntradasDeLaCopia()
        If Directory.Exists(Sistema.d_backups) Then Directory.Delete(Sistema.d_backups, True)
        Directory.CreateDirectory(Sistema.d_backups & "prueba\data")
        File.WriteAllText(Sistema.d_backups & "prueba\data\games.ini", "Alfa·/a.exe·caratulas\a·ROL" & vbCrLf & "Beta·/b.exe·caratulas\b·ROL" & vbCrLf)
        Using r As New backupsRest
            r.Show()
            r.backupsDisponibles.SelectedItem = "prueba"
            Assert.Equal("Juegos almacenados:2", r.contJ.Text)
            Assert.Equal("Programas almacenados:0", r.contP.Text)
        End Using
    End Sub

End Class
