Imports Pritavio

Public Class PruebasCalendario
    ''' <summary>
    ''' Each test starts by closing, without saving, the child windows left by earlier tests.
    ''' </summary>
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    ''' <summary>
    ''' Removes the time part and sorts the dates, so the result compares with plain date arrays
    ''' whatever order they were bolded in.
    ''' </summary>
    Private Function Negritas(ByVal Calendario As frmCalendario) As Date()
        Return Calendario.Calendario.BoldedDates.Select(Function(d) d.Date).OrderBy(Function(d) d).ToArray()
    End Function

    ''' <summary>
    ''' Raises DateSelected through the protected OnDateSelected, as a click would, then returns the
    ''' newest day window.
    ''' </summary>
    Private Function Elegir(ByVal Calendario As frmCalendario, ByVal Dia As Date) As frmDiaSeleccionado
        Lanzar(Calendario.Calendario, "OnDateSelected", New DateRangeEventArgs(Dia, Dia))
        Return Ventana(Of frmDiaSeleccionado)()
    End Function

    <Fact>
    Sub Recordatorios()
        UI(Sub()
               ' Starts from an empty Recordatorios folder, so only the files written here can be
               ' bolded.
               For Each Viejo In Directory.GetFiles(Ruta("Recordatorios"))
                   File.Delete(Viejo)
               Next
               Dim Otro As Date = Today.AddDays(3)
               ' The name follows the d-m-yyyy.rec pattern that PonerNegrita splits on "-", with
               ' no leading zeros.
               File.WriteAllText(Ruta("Recordatorios/" & Otro.Day & "-" & Otro.Month & "-" & Otro.Year & ".rec"), "revision")
               Principal.ToolStripButton1.PerformClick()
               Dim Calendario = Ventana(Of frmCalendario)()
               Assert.Equal("Calendario", Calendario.Text)
               Assert.Equal({Otro}, Negritas(Calendario))

               ' March 5 of this year maps to the file 5-3-<year>.rec checked below.
               Dim Dia As New Date(Today.Year, 3, 5)
               Dim Recordatorio = Elegir(Calendario, Dia)
               Assert.Equal(Dia.ToLongDateString(), Recordatorio.Text)
               Recordatorio.txtRecordatorio.Text = "Llamar al laboratorio"
               Recordatorio.Button1.PerformClick()
               Dim Fichero As String = Ruta("Recordatorios/5-3-" & Today.Year & ".rec")
               Assert.True(File.Exists(Fichero))
               ' Saving must re-bold the calendar at once, so both days appear in date order.
               Assert.Equal({Dia, Otro}.OrderBy(Function(d) d), Negritas(Calendario))

               Recordatorio = Elegir(Calendario, Dia)
               Assert.Equal("Llamar al laboratorio", Recordatorio.txtRecordatorio.Text.TrimEnd())
               ' Button2 followed by Button1 is expected to remove the reminder file and its bold
               ' day.
               Recordatorio.Button2.PerformClick()
               Recordatorio.Button1.PerformClick()
               Assert.False(File.Exists(Fichero))
               Assert.Equal({Otro}, Negritas(Calendario))

               ' Si no se puede guardar, se avisa y la nota sigue en la ventana
               Directory.Delete(Ruta("Recordatorios"), True)
               Recordatorio = Elegir(Calendario, Dia)
               Recordatorio.txtRecordatorio.Text = "Pedir analitica"
               ' One OK answer is queued for the warning. Pendientes being 0 afterwards shows that
               ' exactly one modal window was answered.
               Contestar(DialogResult.OK)
               Recordatorio.Button1.PerformClick()
               ' Recreates the folder, because PonerNegrita lists it with Directory.GetFiles,
               ' which fails on a missing folder.
               Directory.CreateDirectory(Ruta("Recordatorios"))
               Assert.False(Recordatorio.IsDisposed)
               Assert.Equal("Pedir analitica", Recordatorio.txtRecordatorio.Text)
               Assert.Equal(0, Pendientes())

               ' With a calendar already open, this menu item must leave none open.
               Principal.CalendarioToolStripMenuItem.PerformClick()
               Assert.Empty(Principal.MdiChildren.OfType(Of frmCalendario))
           End Sub)
    End Sub
End Class
