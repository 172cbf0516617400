Imports Pritavio

Public Class PruebasConfiguracion
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    <Fact>
    Sub PersonalizarDatos()
        ' Without usuario.dat, the next start behaves as a first run.
        UI(Sub() File.Delete(Ruta("Sistema/usuario.dat")))
        ' Primera vez: Colabora y la pregunta, que abre Personalizar
        Reiniciar(DialogResult.OK)
        ' Six values in usuario.dat order. The accented value also checks that non-ASCII text
        ' survives the write and the read.
        Dim Nuevos As String() = {"Dr. Nuevo", "999", "Plaza Alta 4", "Consulta Norte", "956222333", "Pediatría"}
        UI(Sub()
               ' The first run must leave exactly one frmColabora open, next to the Personalizar
               ' window that the OK answer opened.
               Assert.Single(Principal.MdiChildren.OfType(Of frmColabora))
               Dim Datos = Ventana(Of frmPersonalizar)()
               Assert.Equal("Personalizar Datos", Datos.Text)
               Dim Campos As TextBox() = {Datos.txtMedico, Datos.txtColegiado, Datos.txtDireccion, Datos.txtConsulta, Datos.txtTelefono, Datos.txtEspecialidad}
               ' After a start without usuario.dat, every field must be blank.
               Assert.All(Campos, Sub(Campo) Assert.Equal("", Campo.Text))
               For i = 0 To 5
                   Campos(i).Text = Nuevos(i)
               Next
               Datos.Button1.PerformClick()
               ' The file must hold exactly these six lines, in field order.
               Assert.Equal(Nuevos, File.ReadAllLines(Ruta("Sistema/usuario.dat")))
               ' El siguiente informe ya los lleva
               Pacientes({"Ana Ruiz", ""})
               ' Ctrl+N on the patient window opens a report. It must already carry the new doctor
               ' name, with no restart.
               Control(AbrirPaciente("Ana Ruiz"), "N"c)
               Assert.Contains("Dr. Nuevo", Ventana(Of frmInforme)().txtInforme.Text)
               ' The first click reopens the window showing the stored values. A second click
               ' while it is open is expected to close it rather than open another.
               Principal.PersonalizarToolStripMenuItem.PerformClick()
               Assert.Equal("Pediatría", Ventana(Of frmPersonalizar)().txtEspecialidad.Text)
               Principal.PersonalizarToolStripMenuItem.PerformClick()
               Assert.Empty(Principal.MdiChildren.OfType(Of frmPersonalizar))
           End Sub)
        ' El siguiente arranque ya no pregunta
        Reiniciar()
        UI(Sub()
               ' After the restart the globals are read back from the file written above.
               Assert.Equal(Nuevos, {Medico, Colegiado, Direccion, Consulta, Telefono, Especialidad})
               ' Once usuario.dat exists, no first-run window opens.
               Assert.Empty(Principal.MdiChildren)
           End Sub)
    End Sub

    <Fact>
    Sub ProgramasExternos()
        ' Folder for throwaway shell scripts. Script i creates the marker ejecutado<i> when run.
        Dim Carpeta As String = Ruta("Programas")
        UI(Sub()
               Directory.CreateDirectory(Carpeta)
               Principal.ConfiguracionDeProgramasExternosToolStripMenuItem.PerformClick()
               Dim Externos = Ventana(Of frmExternos)()
               Assert.Equal("Configuracion de programas externos", Externos.Text)
               Dim Nombres As TextBox() = {Externos.txtNombre1, Externos.txtNombre2, Externos.txtNombre3}
               Dim Rutas As TextBox() = {Externos.txtRuta1, Externos.txtRuta2, Externos.txtRuta3}
               For i = 0 To 2
                   Dim Programa As String = Carpeta & "/programa" & i & ".sh"
                   ' Touching a marker file lets the test see the launch from outside the
                   ' program's process.
                   File.WriteAllText(Programa, "#!/bin/sh" & vbLf & "touch " & Carpeta & "/ejecutado" & i & vbLf)
                   ' The script must be executable for the program to launch it. This needs a
                   ' Unix-like system with /bin/sh and /bin/chmod.
                   Process.Start("/bin/chmod", "+x " & Programa).WaitForExit()
                   Nombres(i).Text = "Programa " & i
                   Rutas(i).Text = Programa
               Next
               Externos.Button1.PerformClick()
               ' Two lines per slot, name then path, for the three slots in order.
               Assert.Equal({"Programa 0", Carpeta & "/programa0.sh", "Programa 1", Carpeta & "/programa1.sh", "Programa 2", Carpeta & "/programa2.sh"},
                            File.ReadAllLines(Ruta("Sistema/externo.dat")))
           End Sub)
        ' The menu entries are built at start-up, so a restart is needed before they appear.
        Reiniciar()
        UI(Sub()
               Dim Menu As ToolStripMenuItem() = {Principal.Externo1, Principal.Externo2, Principal.Externo3}
               Assert.Equal({"Programa 0", "Programa 1", "Programa 2"}, Menu.Select(Function(m) m.Text))
               Assert.All(Menu, Sub(m) Assert.True(m.Available))
               ' Launches only the second program, so marker 1 must appear and marker 0 must not.
               Principal.Externo2.PerformClick()
               Dim Fin As Date = Now.AddSeconds(5)
               ' The program runs asynchronously. This polls for up to five seconds, pumping
               ' messages while it waits.
               While Not File.Exists(Carpeta & "/ejecutado1") AndAlso Now < Fin
                   Esperar(50)
               End While
               Assert.True(File.Exists(Carpeta & "/ejecutado1"))
               Assert.False(File.Exists(Carpeta & "/ejecutado0"))
               Principal.ConfiguracionDeProgramasExternosToolStripMenuItem.PerformClick()
               ' Reopening the settings window reloads the names from externo.dat.
               Assert.Equal("Programa 2", Ventana(Of frmExternos)().txtNombre3.Text)
           End Sub)
    End Sub

    <Fact>
    Sub MensajeInicial()
        UI(Sub()
               Principal.RecordaToolStripMenuItem.PerformClick()
               Dim Recordar = Ventana(Of frmRecordar)()
               Assert.Equal("Mensaje inicial", Recordar.Text)
               Recordar.txtMensaje.Text = "Revisar las analíticas pendientes"
               Recordar.Button1.PerformClick()
               ' The text is stored exactly as typed, with no trailing newline.
               Assert.Equal("Revisar las analíticas pendientes", File.ReadAllText(Ruta("Sistema/ini.mis")))
           End Sub)
        Reiniciar()
        UI(Sub()
               ' Se muestra una sola vez, aunque pasen mas segundos
               Esperar(2000)
               ' Single() fails if the message window was opened more than once during those two
               ' seconds.
               Dim Mensaje = Application.OpenForms.OfType(Of frmMensajeInicial).Single()
               Assert.Equal("Revisar las analíticas pendientes", Mensaje.txtMensaje.Text)
               Mensaje.Button1.PerformClick()
               ' Its button must close and dispose the window.
               Assert.True(Mensaje.IsDisposed)
               ' Vaciarlo borra el mensaje
               Principal.RecordaToolStripMenuItem.PerformClick()
               Dim Recordar = Ventana(Of frmRecordar)()
               ' The editor reloads the saved text.
               Assert.Equal("Revisar las analíticas pendientes", Recordar.txtMensaje.Text)
               Recordar.txtMensaje.Text = ""
               Recordar.Button1.PerformClick()
               ' Saving empty text must delete ini.mis rather than leave an empty file.
               Assert.False(File.Exists(Ruta("Sistema/ini.mis")))
           End Sub)
    End Sub
End Class
