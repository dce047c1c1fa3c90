<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ArranqueTests

    <Fact>
    Public Sub LaLicenciaSeConstruyeConSusRecursos()
        Using l As New licencia
            Assert.Contains("LICENCIA", l.lic.Text)
            Assert.NotNull(l.Icon)
        End Using
    End Sub

End Class
