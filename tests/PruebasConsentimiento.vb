Imports Pritavio

Public Class PruebasConsentimiento
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    <Fact>
    Sub GenerarConsentimiento()
        UI(Sub()
               ' The ficha holds name, history, then address, town, phone, company and birth date.
               ' A birth date 40 years and one day back keeps the age clear of the birthday
               ' boundary, giving 40.
               Pacientes({"Ana Ruiz", "", "Calle Sol 2", "Jerez", "", "", Now.AddYears(-40).AddDays(-1).ToShortDateString()})
               ' Ctrl+C on the patient window opens the consent generator.
               Control(AbrirPaciente("Ana Ruiz"), "C"c)
               Dim Generador = Ventana(Of frmGenerarConsentimiento)()
               ' Address and town are joined with " - ", and the age is computed from the birth
               ' date.
               Assert.Equal({"Ana Ruiz", "Calle Sol 2 - Jerez", "40"}, {Generador.txtNombre.Text, Generador.txtDireccion.Text, Generador.txtEdad.Text})
               Assert.Contains("Consentimiento informado", Generador.Lista.Items.Cast(Of String)())
               ' Una plantilla que no esta en la carpeta no hace nada
               Generador.Lista.Text = "Otra"
               ' A template name that is not in the folder must not open a consent window.
               Generador.Button1.PerformClick()
               Assert.Empty(Principal.MdiChildren.OfType(Of frmConsentimiento))

               Generador.Lista.Text = "Consentimiento informado"
               Generador.txtDNI.Text = "12345678Z"
               Generador.txtPreparacion.Text = "Acudir en ayunas."
               Generador.txtRiesgos.Text = "Alergia al latex."
               Generador.Button1.PerformClick()
               ' Generating a consent closes the generator.
               Assert.True(Generador.IsDisposed)
               Dim Consentimiento = Ventana(Of frmConsentimiento)()
               ' The title is the template file name minus ".rtf", plus " de " and the patient
               ' name, as built in frmConsentimiento.OnLoad.
               Assert.Equal("Consentimiento informado de Ana Ruiz", Consentimiento.Text)
               Dim Texto As String = Consentimiento.txtInforme.Text
               For Each Dato In {Medico, Colegiado, Format(Now, "long date"), "Ana Ruiz", "de 40 años", "12345678Z", "Calle Sol 2 - Jerez", "Acudir en ayunas.", "Alergia al latex."}
                   Assert.Contains(Dato, Texto)
               Next
               ' No "[" left in the text means every marker in the template was replaced,
               ' including those frmInforme fills.
               Assert.DoesNotContain("[", Texto)
               Consentimiento.Button1.PerformClick()
               ' The consent is saved as RTF under Informes, named after the window title.
               Assert.StartsWith("{\rtf", File.ReadAllText(Ruta("Informes/Consentimiento informado de Ana Ruiz.rtf")))
           End Sub)
    End Sub

    <Fact>
    Sub EdadVaciaDejaEspacios()
        UI(Sub()
               Pacientes({"Luis Gil", ""})
               ' ToolStripButton7 opens the same generator that Ctrl+C opens.
               AbrirPaciente("Luis Gil").ToolStripButton7.PerformClick()
               Dim Generador = Ventana(Of frmGenerarConsentimiento)()
               ' With no birth date the age field stays empty.
               Assert.Equal("", Generador.txtEdad.Text)
               Generador.Lista.Text = "Consentimiento informado"
               Generador.Button1.PerformClick()
               Dim Consentimiento = Ventana(Of frmConsentimiento)()
               ' Empty ages reach the consent as 8 and 9 spaces, leaving room to write them by
               ' hand.
               Assert.Equal({Space(8), Space(9)}, {Consentimiento.Edad, Consentimiento.EdadRepre})
               Assert.Contains("de " & Space(8) & " años", Consentimiento.txtInforme.Text)
               Assert.Contains("de " & Space(9) & " años", Consentimiento.txtInforme.Text)

               ' Una fecha que no se puede leer tambien deja la edad vacia
               Pacientes({"Eva Sanz", "", "", "", "", "", "31/02/1980"})
               AbrirPaciente("Eva Sanz").ToolStripButton7.PerformClick()
               Assert.Equal("", Ventana(Of frmGenerarConsentimiento)().txtEdad.Text)
           End Sub)
    End Sub
End Class
