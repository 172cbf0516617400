Imports Pritavio

''' <summary>
''' Tests for the statistics window, the default-list editors, and backup and restore, each driven
''' from the main window inside UI.
''' </summary>
Public Class PruebasHerramientas
    ''' <summary>
    ''' xUnit builds a new instance for every test, so Limpiar runs through UI before each test in
    ''' this class.
    ''' </summary>
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    ''' <summary>
    ''' Reads a non-public instance field of a form by reflection, so tests can check chart data
    ''' that has no public member. GetField returns Nothing for an unknown name, so a misspelt name
    ''' ends in NullReferenceException.
    ''' </summary>
    Private Function Campo(ByVal Ventana As Form, ByVal Nombre As String) As Object
        Return Ventana.GetType().GetField(Nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Ventana)
    End Function

    <Fact>
    Sub Estadisticas()
        UI(Sub()
               Pacientes()
               Principal.EstadisticasToolStripMenuItem.PerformClick()
               Assert.Empty(Principal.MdiChildren.OfType(Of frmEstadisticas))
               ' Three of the four rows share the first company and three share the first city,
               ' which gives the 3 and 1 counts checked below. The fourth birth date, 31 February,
               ' does not exist.
               Pacientes({"Ana Ruiz", "", "", "Jerez", "", "Sanitas", "01/02/1980"},
                         {"Luis Gil", "", "", "Cadiz", "", "Adelas", "01/02/1950"},
                         {"Eva Sanz", "", "", "Jerez", "", "Sanitas", "01/02/1995"},
                         {"Rosa Paz", "", "", "Jerez", "", "Sanitas", "31/02/1980"})
               Principal.ToolStripButton4.PerformClick()
               Dim Graficas = Ventana(Of frmEstadisticas)()
               Graficas.Button1.PerformClick()
               ' Only the first three slots are compared; Nothing and 0 in the third show that
               ' slots past the distinct values stay empty.
               Assert.Equal({"Sanitas", "Adeslas", Nothing}, CType(Campo(Graficas, "Titulo"), String()).Take(3))
               Assert.Equal({3, 1, 0}, CType(Campo(Graficas, "Valores"), Integer()).Take(3))
               Graficas.Button2.PerformClick()
               ' The short city name entered in the rows is expected back in its long form as the
               ' chart title.
               Assert.Equal({"Jerez de la Frontera", "Cadiz", Nothing}, CType(Campo(Graficas, "Titulo"), String()).Take(3))
               Graficas.Button3.PerformClick()
               ' Each share is a count over the 4 patients: 3 of 4 gives 75 %, 1 of 4 gives 25 %,
               ' and an empty slot gives 0 %.
               Assert.Equal({"75 %", "25 %", "0 %"}, CType(Campo(Graficas, "Valor"), String()).Take(3))
               Graficas.Button4.PerformClick()
               Assert.Equal({"75 %", "25 %", "0 %"}, CType(Campo(Graficas, "Valor"), String()).Take(3))
               ' Here all eight slots are compared; their ones add up to 4, one per patient, the
               ' unreadable date included.
               Graficas.Button5.PerformClick()
               ' Una fecha que no se puede leer cuenta como no indicada
               Assert.Equal({0, 0, 0, 1, 1, 0, 1, 1}, CType(Campo(Graficas, "Valores"), Integer()))
               ' Each count of 1 over 4 patients shows as 25 %.
               Graficas.Button6.PerformClick()
               Assert.Equal({"0 %", "0 %", "0 %", "25 %", "25 %", "0 %", "25 %", "25 %"}, CType(Campo(Graficas, "Valor"), String()))
           End Sub)
    End Sub

    <Fact>
    Sub EditarListas()
        UI(Sub()
               ' The list file ends with a line fin, which the editor does not show as an item but
               ' writes back after the items on save.
               File.WriteAllLines(Ruta("Sistema/local.dat"), {"Jerez", "fin"})
               Pacientes({"Ana Ruiz", ""})
               AbrirPaciente("Ana Ruiz")
               Principal.EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1.PerformClick()
               Dim Editor = Ventana(Of frmEditorListas)()
               Assert.Equal("Editor de lista de ciudades predeterminadas", Editor.Text)
               Assert.Equal({"Jerez"}, Editor.Lista.Items.Cast(Of String)())
               Dim Mensajes As New List(Of String)
               ' Records every text change of the message label, so the check below sees each
               ' message and the clearing that follows it.
               AddHandler Editor.Mensaje.TextChanged, Sub() Mensajes.Add(Editor.Mensaje.Text)
               Editor.Nuevo.Text = "Cadiz"
               Editor.Añadir.PerformClick()
               ' Adding a name already in the list gives a different message and leaves a single
               ' copy.
               Editor.Nuevo.Text = "Jerez"
               Editor.Añadir.PerformClick()
               Assert.Equal({"Añadido nuevo elemento", "", "Ya existe este elemento", ""}, Mensajes)
               Assert.Equal({"Cadiz", "Jerez"}, Editor.Lista.Items.Cast(Of String)())
               ' With Jerez selected, Button1 removes it, as the saved file shows.
               Editor.Lista.SelectedItem = "Jerez"
               Editor.Button1.PerformClick()
               Editor.Nuevo.Text = "Rota"
               Editor.Añadir.PerformClick()
               ' Button3 writes the list and closes the editor.
               Editor.Button3.PerformClick()
               Assert.Equal({"Cadiz", "Rota", "fin"}, File.ReadAllLines(Ruta("Sistema/local.dat")))
               Assert.True(Editor.IsDisposed)
               ' La ficha del paciente ofrece la lista guardada
               Limpiar()
               ' A patient window opened after saving offers the saved items, without fin.
               Assert.Equal({"Cadiz", "Rota"}, AbrirPaciente("Ana Ruiz").txtPoblacion.Items.Cast(Of String)())

               ' Salir sin guardar deja el fichero como estaba
               File.Delete(Ruta("Sistema/compa.dat"))
               ' The companies file was deleted, so its absence afterwards shows that Button2
               ' closed the editor without writing.
               Principal.EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem.PerformClick()
               Editor = Ventana(Of frmEditorListas)()
               Editor.Nuevo.Text = "Sanitas"
               Editor.Añadir.PerformClick()
               Editor.Button2.PerformClick()
               Assert.False(File.Exists(Ruta("Sistema/compa.dat")))

               ' Una lista sin la linea "fin" se lee hasta el final
               File.WriteAllLines(Ruta("Sistema/local.dat"), {"Jerez"})
               ' With no fin line, every line of the file is read as an item.
               Principal.EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1.PerformClick()
               Assert.Equal({"Jerez"}, Ventana(Of frmEditorListas)().Lista.Items.Cast(Of String)())
               Limpiar()
               Assert.Equal({"Jerez"}, AbrirPaciente("Ana Ruiz").txtPoblacion.Items.Cast(Of String)())
           End Sub)
    End Sub

    <Fact>
    Sub CopiasDeSeguridad()
        UI(Sub()
               Pacientes({"Ana Ruiz", "historia"})
               File.WriteAllText(Ruta("Informes/Informe de Ana Ruiz.rtf"), "{\rtf1 informe}")
               Dim Destino As String = Ruta("Copias")
               ' A file placed in the backup's patient folder is absent from the expected listing
               ' below, so a new patient backup leaves no stale files there.
               Directory.CreateDirectory(Destino & "/Backup Pritavio/Pacientes")
               File.WriteAllText(Destino & "/Backup Pritavio/Pacientes/Antiguo.dat", "")
               ' The chosen folder is set on the folder browser beforehand, and Contestar prepares
               ' the OK answer for the dialog the click opens.
               Principal.FolderBrowser.SelectedPath = Destino
               Contestar(DialogResult.OK)
               Principal.GuardarBaseDeDatosDePacientesToolStripMenuItem.PerformClick()
               ' Both the .dat and the .txt of the patient are copied, under Backup Pritavio
               ' inside the chosen folder.
               Assert.Equal({"Ana Ruiz.dat", "Ana Ruiz.txt"}, Directory.GetFiles(Destino & "/Backup Pritavio/Pacientes").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
               Assert.Equal("historia", File.ReadAllText(Destino & "/Backup Pritavio/Pacientes/Ana Ruiz.dat"))

               Contestar(DialogResult.OK)
               Principal.GuardarCopiaDeLosInformesToolStripMenuItem.PerformClick()
               Assert.True(File.Exists(Destino & "/Backup Pritavio/Informes/Informe de Ana Ruiz.rtf"))

               Contestar(DialogResult.OK)
               ' The full copy holds six folders; Plantillas, Consentimientos and Recordatorios,
               ' which exist at start-up, are not among them.
               Principal.GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem.PerformClick()
               Assert.Equal({"Documentos", "Informes", "Pacientes", "Pruebas", "Recetas", "Sistema"}, Directory.GetDirectories(Destino & "/Backup Pritavio").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
               Assert.True(File.Exists(Destino & "/Backup Pritavio/Sistema/usuario.dat"))

               ' Cancelar el dialogo no copia nada
               File.Delete(Destino & "/Backup Pritavio/Pacientes/Ana Ruiz.dat")
               ' Deleting the copied .dat first is what lets the check below tell that the
               ' cancelled dialog wrote nothing.
               Contestar(DialogResult.Cancel)
               Principal.GuardarBaseDeDatosDePacientesToolStripMenuItem.PerformClick()
               Assert.False(File.Exists(Destino & "/Backup Pritavio/Pacientes/Ana Ruiz.dat"))
           End Sub)
    End Sub

    <Fact>
    Sub RecuperarCopia()
        UI(Sub()
               Pacientes({"Ana Ruiz", "actual"})
               Dim Copia As String = Ruta("Recuperar/Backup Pritavio")
               Directory.CreateDirectory(Copia & "/Pacientes")
               File.WriteAllText(Copia & "/Pacientes/Ana Ruiz.dat", "guardada")
               File.WriteAllText(Copia & "/Pacientes/Luis Gil.dat", "otra")
               Principal.RecuperarCopiaDeSeguridadToolStripMenuItem.PerformClick()
               Dim Recuperar = Ventana(Of frmRecuperar)()
               Dim Mensajes As New List(Of String)
               ' Records every text of Label1, so the check below sees the whole sequence of
               ' prompts and errors.
               AddHandler Recuperar.Label1.TextChanged, Sub() Mensajes.Add(Recuperar.Label1.Text)

               ' Sin nada marcado, o con otra carpeta o una de dentro de la copia, no se recupera nada
               Recuperar.Button1.PerformClick()
               ' With CB1 checked, the parent of Backup Pritavio and a folder inside it are each
               ' chosen in turn.
               Recuperar.CB1.Checked = True
               For Each Carpeta In {Ruta("Recuperar"), Copia & "/Pacientes"}
                   Recuperar.FolderBrowser.SelectedPath = Carpeta
                   Contestar(DialogResult.OK)
                   Recuperar.Button1.PerformClick()
               Next
               ' The first click, with nothing checked, gives only the selection message. Each
               ' later click shows the prompt, rejects the folder, then shows the prompt again.
               Assert.Equal({"Seleccione al menos un elemento a guardar", "Seleccione la ubicacion de la carpeta Backup Pritavio",
                             "Directorio NO valido", "Seleccione la ubicacion de la carpeta Backup Pritavio",
                             "Directorio NO valido", "Seleccione la ubicacion de la carpeta Backup Pritavio"}, Mensajes)
               Assert.False(File.Exists(Ruta("Pacientes/Luis Gil.dat")))

               ' Se conservan los existentes, o se sustituyen
               Recuperar.FolderBrowser.SelectedPath = Copia
               ' Choosing Backup Pritavio itself is accepted: the missing patient is copied and,
               ' by default, the existing one is kept.
               Contestar(DialogResult.OK)
               Recuperar.Button1.PerformClick()
               Assert.Equal("otra", File.ReadAllText(Ruta("Pacientes/Luis Gil.dat")))
               Assert.Equal("actual", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))
               ' With RB2 checked, the existing file is replaced by the backup's.
               Recuperar.RB2.Checked = True
               Contestar(DialogResult.OK)
               Recuperar.Button1.PerformClick()
               Assert.Equal("guardada", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))

               ' Si la copia falla, el fichero que habia se conserva
               File.WriteAllText(Ruta("Pacientes/Ana Ruiz.dat"), "actual")
               ' An exclusive lock on the backup's file makes the copy throw an IOException out of
               ' the click.
               Using Bloqueo As New FileStream(Copia & "/Pacientes/Ana Ruiz.dat", FileMode.Open, FileAccess.Read, FileShare.None)
                   Contestar(DialogResult.OK)
                   Assert.ThrowsAny(Of IOException)(Sub() Recuperar.Button1.PerformClick())
               End Using
               ' Any progress window still open after the exception is closed; ToArray takes a
               ' snapshot because closing a form changes OpenForms.
               For Each Progreso In Application.OpenForms.OfType(Of frmCopia)().ToArray()
                   Progreso.Close()
               Next
               Assert.Equal("actual", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))
           End Sub)
    End Sub
End Class
