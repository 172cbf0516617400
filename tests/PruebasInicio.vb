Imports Pritavio

Public Class PruebasInicio
    <Fact>
    Sub Inicio()
        UI(Sub()
               ' Unlike the other test classes, this one has no constructor that calls Limpiar
               ' first.
               For Each Carpeta In {"Pacientes", "Sistema", "Informes", "Documentos", "Pruebas", "Plantillas", "Consentimientos", "Recetas", "Recordatorios"}
                   Assert.True(Directory.Exists(Ruta(Carpeta)), Carpeta)
               Next
               Assert.Equal({"2 pacientes. 1 notas", "Dra. Prueba", "1234", "Calle Mayor 1", "Consulta Centro", "956000000", "Medicina general"}, Inicial)
               ' Once start-up ends, the splash screen must be closed and no frmColabora window
               ' open.
               Assert.Empty(Application.OpenForms.OfType(Of SplashScreen1))
               Assert.Empty(Principal.MdiChildren.OfType(Of frmColabora))
           End Sub)
    End Sub
End Class
