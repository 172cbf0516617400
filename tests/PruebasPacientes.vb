Imports Pritavio

Public Class PruebasPacientes
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    <Fact>
    Sub CrearPaciente()
        UI(Sub()
               Pacientes({"Ana Ruiz", ""})
               Principal.TrabajarConPacientesToolStripMenuItem.PerformClick()
               Dim Listado = Ventana(Of frmAbrir)()
               ' Un nombre en blanco no hace nada
               Listado.txtCadena.Text = "  "
               ' A name made only of spaces creates no patient, so the existing patient's .dat
               ' stays the single one.
               Listado.Button5.PerformClick()
               Assert.Single(Directory.GetFiles(Ruta("Pacientes"), "*.dat"))
               Listado.txtCadena.Text = "Eva Sanz"
               ' A new name creates an empty .dat and a .txt whose single line is the name.
               Listado.Button5.PerformClick()
               Assert.Equal("", File.ReadAllText(Ruta("Pacientes/Eva Sanz.dat")))
               Assert.Equal({"Eva Sanz"}, File.ReadAllLines(Ruta("Pacientes/Eva Sanz.txt")))
               Dim Ficha = Ventana(Of frmPaciente)()
               Assert.Equal("Eva Sanz", Ficha.Text)
               ' A new patient opens on the first tab, and the listing window closes.
               Assert.Equal(0, Ficha.TabControl1.SelectedIndex)
               Assert.Empty(Principal.MdiChildren.OfType(Of frmAbrir))
           End Sub)
    End Sub

    <Fact>
    Sub NombreExistentePregunta()
        UI(Sub()
               Pacientes({"Ana Ruiz", "historia"})
               Principal.ToolStripButton3.PerformClick()
               Dim Listado = Ventana(Of frmAbrir)()
               Listado.txtCadena.Text = "Ana Ruiz"
               ' Cancel on the question about the existing name opens nothing and leaves the name
               ' selected in the text box for editing.
               Contestar(DialogResult.Cancel)
               Listado.Button5.PerformClick()
               Assert.Equal(0, Pendientes())
               Assert.Empty(Principal.MdiChildren.OfType(Of frmPaciente))
               Assert.Equal("Ana Ruiz", Listado.txtCadena.SelectedText)
               ' OK opens the existing patient, whose history is still there, so nothing was
               ' overwritten.
               Contestar(DialogResult.OK)
               Listado.Button5.PerformClick()
               Assert.Equal("historia", Ventana(Of frmPaciente)().txtHistoria.Text)
           End Sub)
    End Sub

    <Fact>
    Sub BuscarYAbrir()
        UI(Sub()
               Pacientes({"Ana Ruiz", ""}, {"Luis Gil", ""}, {"Ana Sanz", ""})
               Principal.ToolStripButton3.PerformClick()
               Dim Listado = Ventana(Of frmAbrir)()
               ' The lowercase text matches both names starting with Ana, so the filter ignores
               ' case; the label counts the matches.
               Listado.txtCadena.Text = "ana"
               Assert.Equal({"Ana Ruiz", "Ana Sanz"}, Listado.Lista.Items.Cast(Of String)())
               Assert.Equal("Existen un total de 2 pacientes listados", Listado.Label1.Text)
               ' Index 1 is the second match. A patient opened from the list starts on the second
               ' tab, unlike a new one, which starts at index 0.
               Listado.Lista.SelectedIndex = 1
               Listado.Button1.PerformClick()
               Dim Ficha = Ventana(Of frmPaciente)()
               Assert.Equal("Ana Sanz", Ficha.Text)
               Assert.Equal(1, Ficha.TabControl1.SelectedIndex)
               ' Un paciente ya abierto no se abre dos veces
               Principal.ToolStripButton3.PerformClick()
               Listado = Ventana(Of frmAbrir)()
               ' Opening the same patient again must not add a second patient window.
               Listado.Lista.SelectedItem = "Ana Sanz"
               Listado.Button1.PerformClick()
               Assert.Single(Principal.MdiChildren.OfType(Of frmPaciente))
           End Sub)
    End Sub

    <Fact>
    Sub AbrirTodosPreguntaPasadosDiez()
        UI(Sub()
               ' Eleven patients is one past ten, so Button7 asks before opening them all: Cancel
               ' opens none and OK opens all 11.
               Pacientes(Enumerable.Range(1, 11).Select(Function(n) {"Paciente " & n, ""}).ToArray())
               Principal.ToolStripButton3.PerformClick()
               Dim Listado = Ventana(Of frmAbrir)()
               Contestar(DialogResult.Cancel)
               Listado.Button7.PerformClick()
               Assert.Equal(0, Pendientes())
               Assert.Empty(Principal.MdiChildren.OfType(Of frmPaciente))
               Contestar(DialogResult.OK)
               Listado.Button7.PerformClick()
               Assert.Equal(11, Principal.MdiChildren.OfType(Of frmPaciente).Count())
           End Sub)
    End Sub

    <Fact>
    Sub BorrarPaciente()
        UI(Sub()
               Pacientes({"Ana Ruiz", "historia"}, {"Luis Gil", ""})
               ' A notes file for the first patient, which the deletion must also remove.
               File.WriteAllText(Ruta("Pacientes/Ana Ruiz.not"), "nota")
               Principal.ToolStripButton3.PerformClick()
               Dim Listado = Ventana(Of frmAbrir)()
               Listado.Lista.SelectedItem = "Ana Ruiz"
               ' The double click opens the patient's window, which deleting the patient must
               ' close.
               Lanzar(Listado.Lista, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
               Contestar(DialogResult.Cancel)
               ' Cancelling the delete confirmation leaves the patient's files in place.
               Listado.Button3.PerformClick()
               Assert.True(File.Exists(Ruta("Pacientes/Ana Ruiz.dat")))
               ' Al borrar se cierra su ventana, que pregunta si guardar: no
               Contestar(DialogResult.OK, DialogResult.No)
               ' The first answer confirms the deletion; the second declines saving in the window
               ' being closed. Pendientes must then be 0.
               Listado.Button3.PerformClick()
               Assert.Equal(0, Pendientes())
               Assert.Empty(Principal.MdiChildren.OfType(Of frmPaciente))
               ' Only the second patient's .dat and .txt remain, so every file of the deleted one,
               ' the .not included, is gone.
               Assert.Equal({Ruta("Pacientes/Luis Gil.dat"), Ruta("Pacientes/Luis Gil.txt")}, Directory.GetFiles(Ruta("Pacientes")).OrderBy(Function(f) f))
               Assert.Equal({"Luis Gil"}, Listado.Lista.Items.Cast(Of String)())
           End Sub)
    End Sub

    <Fact>
    Sub ListarNotasPendientes()
        UI(Sub()
               Pacientes({"Ana Ruiz", ""}, {"Luis Gil", ""}, {"Eva Sanz", ""})
               ' Only one of the three patients has a .not file, so Button6 lists that one alone.
               File.WriteAllText(Ruta("Pacientes/Luis Gil.not"), "llamar")
               Principal.ToolStripButton3.PerformClick()
               Dim Listado = Ventana(Of frmAbrir)()
               Listado.Button6.PerformClick()
               Assert.Equal({"Luis Gil"}, Listado.Lista.Items.Cast(Of String)())
               Assert.Equal("1 pacientes tienen notas pendientes", Listado.Label1.Text)
           End Sub)
    End Sub
End Class
