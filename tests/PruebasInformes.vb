Imports Pritavio

Public Class PruebasInformes
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    ''' <summary>
    ''' Checks a document's text for the practitioner's details, today's date in long format and any
    ''' further texts, and fails if any '[' is left in it.
    ''' </summary>
    Private Sub Relleno(ByVal Documento As frmInforme, ByVal ParamArray Textos() As String)
        Dim Texto As String = Documento.txtInforme.Text
        For Each Dato In {Medico, Colegiado, Especialidad, Consulta, Direccion, Telefono, Format(Now, "long date")}.Concat(Textos)
            Assert.Contains(Dato, Texto)
        Next
        Assert.DoesNotContain("[", Texto)
    End Sub

    <Fact>
    Sub InformeRecetaYSolicitud()
        UI(Sub()
               Pacientes({"Ana Ruiz", "Cefalea." & vbCrLf & "Mejora con reposo."})
               Dim Ficha = AbrirPaciente("Ana Ruiz")
               ' Each row holds the shortcut letter, the number in the toolbar button's name, the
               ' expected title, a heading and a piece of expected body text.
               For Each Documento In {({"N", "8", "Informe de Ana Ruiz", "INFORME M", "Mejora con reposo."}),
                                      ({"R", "9", "Receta de Ana Ruiz", "RECETA", "DP://"}),
                                      ({"E", "10", "Solicitud de estudios complementarios para Ana Ruiz", "SOLICITUD DE ESTUDIOS", "Solicito"})}
                   ' Documento(0)(0) is the first Char of the letter string, so Control receives a
                   ' Char, as with the literal "N"c used elsewhere.
                   Control(Ficha, Documento(0)(0))
                   Dim PorTecla = Ventana(Of frmInforme)()
                   CType(Ficha.Barra.Items("ToolStripButton" & Documento(1)), ToolStripButton).PerformClick()
                   Dim PorBoton = Ventana(Of frmInforme)()
                   ' The shortcut and the button each open their own document window.
                   Assert.NotSame(PorTecla, PorBoton)
                   For Each Abierto In {PorTecla, PorBoton}
                       Assert.Equal(Documento(2), Abierto.Text)
                       Relleno(Abierto, "Ana Ruiz", Documento(3), Documento(4))
                   Next
               Next
           End Sub)
    End Sub

    <Fact>
    Sub GuardarYReabrirInforme()
        UI(Sub()
               Pacientes({"Luis Gil", "Fractura de radio."})
               Control(AbrirPaciente("Luis Gil"), "N"c)
               ' The N shortcut opens a new report that already holds the history text.
               Dim Informe = Ventana(Of frmInforme)()
               Informe.txtInforme.AppendText("Revisar en un mes.")
               ' Button1 saves the report as an RTF file named after the window title, under
               ' Informes.
               Informe.Button1.PerformClick()
               Dim Guardado As String = Ruta("Informes/Informe de Luis Gil.rtf")
               Assert.StartsWith("{\rtf", File.ReadAllText(Guardado))
               Informe.Button2.PerformClick()
               Assert.True(Informe.IsDisposed)

               Principal.AbrirInformesGuardadosToolStripMenuItem.PerformClick()
               Dim Guardados = Ventana(Of frmInformesGuardados)()
               Assert.Equal("Informes Guardados", Guardados.Text)
               ' The lowercase search text still finds the report, so the filter ignores case.
               Guardados.txtCadena.Text = "luis"
               Assert.Equal({"Informe de Luis Gil"}, Guardados.Lista.Items.Cast(Of String)())
               Guardados.Lista.SelectedIndex = 0
               ' OnMouseDoubleClick is protected, so it is passed to Lanzar by name; the event
               ' arguments describe a left-button double click.
               Lanzar(Guardados.Lista, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
               Dim Reabierto = Ventana(Of frmInforme)()
               Assert.Equal("Informe de Luis Gil", Reabierto.Text)
               Relleno(Reabierto, "Luis Gil", "Fractura de radio.", "Revisar en un mes.")
               Reabierto.txtInforme.AppendText(" Alta.")
               ' Saving a reopened report overwrites its file: the file count stays the same and
               ' the file gains the new text.
               Dim Antes = Directory.GetFiles(Ruta("Informes")).Length
               Reabierto.Button1.PerformClick()
               Assert.Equal(Antes, Directory.GetFiles(Ruta("Informes")).Length)
               Assert.Contains("Alta.", File.ReadAllText(Guardado))

               ' El menu alterna la ventana por su titulo
               Principal.AbrirInformesGuardadosToolStripMenuItem.PerformClick()
               Principal.AbrirInformesGuardadosToolStripMenuItem.PerformClick()
               Assert.Empty(Principal.MdiChildren.OfType(Of frmInformesGuardados))
           End Sub)
    End Sub

    <Fact>
    Sub RecetaPredefinida()
        UI(Sub()
               ' The template is copied in as Gripe.rtf, so the selector offers an entry Gripe,
               ' the file name without its extension.
               File.Copy(Ruta("Plantillas/receta.rtf"), Ruta("Recetas/Gripe.rtf"), True)
               Pacientes({"Eva Sanz", ""})
               AbrirPaciente("Eva Sanz").ToolStripButton11.PerformClick()
               Dim Recetas = Ventana(Of frmSeleccionador)()
               Assert.Equal("Recetas predefinidas para Eva Sanz", Recetas.Text)
               Recetas.Lista.SelectedItem = "Gripe"
               Lanzar(Recetas.Lista, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
               Dim Receta = Ventana(Of frmInforme)()
               Assert.Equal("Receta de Eva Sanz", Receta.Text)
               Relleno(Receta, "Eva Sanz", "RECETA")
           End Sub)
    End Sub
End Class
