Imports Pritavio

Public Class PruebasFicha
    ''' <summary>
    ''' Each test starts with no child windows and with Guardamos set to "preguntar" by Limpiar.
    ''' </summary>
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    <Fact>
    Sub CargarYGuardar()
        UI(Sub()
               ' Name and history go to the .dat file. The remaining five values become the .txt
               ' lines after the name.
               Pacientes({"Ana Ruiz", "primera visita", "Calle Sol 2", "Jerez", "956111222", "Sanitas", "01/02/1980"})
               File.WriteAllText(Ruta("Pacientes/Ana Ruiz.not"), "llamar")
               ' Each list ends with a "fin" line that must not become an item. The items come out
               ' in alphabetical order.
               File.WriteAllLines(Ruta("Sistema/local.dat"), {"Cadiz", "Jerez", "fin"})
               File.WriteAllLines(Ruta("Sistema/compa.dat"), {"Sanitas", "Adeslas", "fin"})
               Dim Ficha = AbrirPaciente("Ana Ruiz")
               Assert.Equal("primera visita", Ficha.txtHistoria.Text)
               Assert.Equal({"Ana Ruiz", "Calle Sol 2", "Jerez", "956111222", "Sanitas", "01/02/1980"},
                            {Ficha.txtNombre.Text, Ficha.txtDireccion.Text, Ficha.txtPoblacion.Text, Ficha.txtTelefono.Text, Ficha.txtCompañia.Text, Ficha.txtFecha.Text})
               Assert.Equal("llamar", Ficha.txtNotas.Text)
               Assert.Equal({"Cadiz", "Jerez"}, Ficha.txtPoblacion.Items.Cast(Of String)())
               Assert.Equal({"Adeslas", "Sanitas"}, Ficha.txtCompañia.Items.Cast(Of String)())
               ' A known company shows its logo, and typing an unknown one must clear the image.
               Assert.Same(Ficha.Sanitas.Image, Ficha.Logo.Image)
               Ficha.txtCompañia.Text = "Otra"
               Assert.Null(Ficha.Logo.Image)

               ' Guardar con el boton, con Ctrl+G, y reabrir lo guardado
               Ficha.txtHistoria.Text = "segunda visita"
               Ficha.txtDireccion.Text = "Calle Luna 3"
               ' The toolbar save writes the history to .dat and six data lines to .txt, including
               ' a company that is not in the list.
               Ficha.ToolStripButton3.PerformClick()
               Assert.Equal("segunda visita", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))
               Assert.Equal({"Ana Ruiz", "Calle Luna 3", "Jerez", "956111222", "Otra", "01/02/1980"}, File.ReadAllLines(Ruta("Pacientes/Ana Ruiz.txt")))
               Ficha.txtHistoria.Text = "tercera visita"
               ' Ctrl+G saves without closing the window.
               Control(Ficha, "G"c)
               Assert.Equal("tercera visita", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))
               Ficha.txtHistoria.Text = "sin guardar"
               ' After an OK confirmation, ToolStripButton4 must throw away the edit and restore
               ' the last saved history.
               Contestar(DialogResult.OK)
               Ficha.ToolStripButton4.PerformClick()
               Assert.Equal("tercera visita", Ficha.txtHistoria.Text)

               ' Ctrl+S guarda y cierra sin preguntar
               Ficha.txtHistoria.Text = "cuarta visita"
               ' Ctrl+S saves and then disposes the window.
               Control(Ficha, "S"c)
               Assert.Equal("cuarta visita", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))
               Assert.True(Ficha.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Sub Edad()
        UI(Sub()
               Pacientes({"Ana Ruiz", ""})
               Dim Ficha = AbrirPaciente("Ana Ruiz")
               ' With no birth date the age reads ???.
               Assert.Equal("???", Ficha.Edad.Text)
               Ficha.txtFecha.Text = Now.AddDays(-400).ToShortDateString()
               ' 400 days is past one year, so whole years are shown.
               Assert.Equal("1 años de edad", Ficha.Edad.Text)
               Ficha.txtFecha.Text = Now.AddDays(-200).ToShortDateString()
               ' Under a year the age is shown in months: 200 days gives 6.
               Assert.Equal("6 meses de edad", Ficha.Edad.Text)
               Ficha.txtFecha.Text = Now.AddDays(2).ToShortDateString()
               ' A future date is treated as unknown.
               Assert.Equal("???", Ficha.Edad.Text)
               Ficha.txtFecha.Text = Now.AddYears(-40).AddDays(-1).ToShortDateString()
               ' One extra day past 40 years avoids the birthday boundary and gives 40.
               Assert.Equal("40 años de edad", Ficha.Edad.Text)
           End Sub)
    End Sub

    <Fact>
    Sub EditarHistoria()
        UI(Sub()
               Pacientes({"Ana Ruiz", "visita"})
               Dim Ficha = AbrirPaciente("Ana Ruiz")
               ' The font starts at 12 and one press of ToolStripButton1 raises it to 14. Four
               ' presses of ToolStripButton2 must then end at 8.
               Assert.Equal(12, Ficha.txtHistoria.Font.Size)
               Ficha.ToolStripButton1.PerformClick()
               Assert.Equal(14, Ficha.txtHistoria.Font.Size)
               For Each Vez In Enumerable.Range(1, 4)
                   Ficha.ToolStripButton2.PerformClick()
               Next
               Assert.Equal(8, Ficha.txtHistoria.Font.Size)

               Dim Hoy As String = Format(Now, "long date")
               Ficha.txtHistoria.SelectionStart = 0
               ' ToolStripButton5 inserts the long date at the caret, here position 0, with no
               ' line break.
               Ficha.ToolStripButton5.PerformClick()
               Assert.Equal(Hoy & "visita", Ficha.txtHistoria.Text)
               ' ToolStripButton6 appends the date on a new line at the end, adds a line break
               ' after it and leaves the caret at the end.
               Ficha.ToolStripButton6.PerformClick()
               Assert.Equal(Hoy & "visita" & vbCrLf & Hoy & vbCrLf, Ficha.txtHistoria.Text)
               Assert.Equal(Ficha.txtHistoria.TextLength, Ficha.txtHistoria.SelectionStart)
               ' En la pestaña de datos no se toca la historia
               Ficha.TabControl1.SelectedIndex = 0
               ' Ctrl+F on the data tab must leave the history unchanged.
               Control(Ficha, "F"c)
               Assert.Equal(Hoy & "visita" & vbCrLf & Hoy & vbCrLf, Ficha.txtHistoria.Text)
           End Sub)
    End Sub

    <Fact>
    Sub NotasPendientes()
        UI(Sub()
               Pacientes({"Ana Ruiz", ""})
               Dim Ficha = AbrirPaciente("Ana Ruiz")
               ' Waits just over a second with no note saved, so the icon must still be the normal
               ' one.
               Esperar(1100)
               Assert.Same(Ficha.Icono, Ficha.Icon)
               Ficha.txtNotas.Text = "llamar al paciente"
               Ficha.ToolStripButton3.PerformClick()
               Assert.Equal("llamar al paciente", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.not")))
               ' The status bar counts both patients and notes after saving.
               Assert.Equal("1 pacientes. 1 notas", Principal.Esta.Text)
               ' El icono parpadea mientras hay nota
               Dim Iconos As New HashSet(Of Icon)
               ' Twelve samples 100 ms apart must catch both the normal and the alert icon.
               For Each Vez In Enumerable.Range(1, 12)
                   Esperar(100)
                   Iconos.Add(Ficha.Icon)
               Next
               ' Sorting by hash code only puts both sets in the same order so they can be
               ' compared as sequences.
               Assert.Equal({Ficha.Icono, Ficha.IconoAlerta}.OrderBy(Function(i) i.GetHashCode), Iconos.OrderBy(Function(i) i.GetHashCode))
               Ficha.TabControl1.SelectedIndex = 2
               ' On the notes tab, Button1 clears the note, deletes the .not file and updates the
               ' count.
               Ficha.Button1.PerformClick()
               Assert.False(File.Exists(Ruta("Pacientes/Ana Ruiz.not")))
               Assert.Equal("", Ficha.txtNotas.Text)
               Assert.Equal("1 pacientes. 0 notas", Principal.Esta.Text)
           End Sub)
    End Sub

    <Fact>
    Sub CerrarSegunGuardamos()
        UI(Sub()
               Pacientes({"Ana Ruiz", "antes"})
               Dim Ficha = AbrirPaciente("Ana Ruiz")
               Ficha.txtHistoria.Text = "cambio"
               ' With Guardamos at "preguntar", closing asks first. The No answer keeps the file
               ' as it was and uses up the queued answer.
               Contestar(DialogResult.No)
               Ficha.Close()
               Assert.Equal(0, Pendientes())
               Assert.Equal("antes", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))

               Ficha = AbrirPaciente("Ana Ruiz")
               Ficha.txtHistoria.Text = "cambio"
               ' Answering Yes saves the edit on close.
               Contestar(DialogResult.Yes)
               Ficha.Close()
               Assert.Equal("cambio", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))

               ' With "guardar", closing saves without asking, so no answer is queued.
               complementos.Guardamos = "guardar"
               Ficha = AbrirPaciente("Ana Ruiz")
               Ficha.txtHistoria.Text = "guardado"
               Ficha.Close()
               Assert.Equal("guardado", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))

               ' With "no guardar", closing discards the edit without asking.
               complementos.Guardamos = "no guardar"
               Ficha = AbrirPaciente("Ana Ruiz")
               Ficha.txtHistoria.Text = "descartado"
               Ficha.Close()
               Assert.Equal("guardado", File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")))
           End Sub)
    End Sub
End Class
