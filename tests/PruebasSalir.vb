Imports Pritavio

Public Class PruebasSalir
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    ''' <summary>
    ''' Opens both patients and changes their histories without saving, so two windows hold unsaved
    ''' edits.
    ''' </summary>
    Private Sub DosPacientesCambiados()
        Pacientes({"Ana Ruiz", "antes"}, {"Luis Gil", "antes"})
        AbrirPaciente("Ana Ruiz").txtHistoria.Text = "cambio"
        AbrirPaciente("Luis Gil").txtHistoria.Text = "cambio"
    End Sub

    ''' <summary>
    ''' Reads the saved histories in a fixed order, first patient then second, to compare with
    ''' two-item arrays.
    ''' </summary>
    Private Function Historias() As String()
        Return {File.ReadAllText(Ruta("Pacientes/Ana Ruiz.dat")), File.ReadAllText(Ruta("Pacientes/Luis Gil.dat"))}
    End Function

    <Fact>
    Sub SalirPreguntaPorCadaPaciente()
        UI(Sub()
               DosPacientesCambiados()
               ' Una tercera pregunta se contestaria No y la prueba fallaria
               Contestar(DialogResult.Yes, DialogResult.Yes, DialogResult.No)
               ' Each changed patient is asked about once and answered Yes, so one answer is left
               ' over and both changes are saved.
               Principal.SalirToolStripMenuItem.PerformClick()
               Assert.Equal(1, Pendientes())
               Assert.True(Principal.IsDisposed)
               Assert.Equal({"cambio", "cambio"}, Historias())
           End Sub)
    End Sub

    <Fact>
    Sub GuardarYSalir()
        UI(Sub()
               DosPacientesCambiados()
               ' No answers are prepared: this item saves both patients and closes the main window
               ' with no question.
               Principal.GuardarLosCambiosYSalirToolStripMenuItem.PerformClick()
               Assert.True(Principal.IsDisposed)
               Assert.Equal({"cambio", "cambio"}, Historias())
           End Sub)
    End Sub

    <Fact>
    Sub SalirSinGuardar()
        UI(Sub()
               DosPacientesCambiados()
               ' Cancelling the confirmation keeps both patient windows open.
               Contestar(DialogResult.Cancel)
               Principal.SalirSinGuardarLosCambiosToolStripMenuItem.PerformClick()
               Assert.Equal(2, Principal.MdiChildren.Length)
               Contestar(DialogResult.OK)
               ' Confirming closes the main window and leaves the saved files as they were, each
               ' still antes.
               Principal.SalirSinGuardarLosCambiosToolStripMenuItem.PerformClick()
               Assert.Equal(0, Pendientes())
               Assert.True(Principal.IsDisposed)
               Assert.Equal({"antes", "antes"}, Historias())
           End Sub)
    End Sub

    <Fact>
    Sub Ventanas()
        UI(Sub()
               Principal.ToolStripButton3.PerformClick()
               Principal.ToolStripButton2.PerformClick()
               ' The children are captured in an array before the layout commands, so the same two
               ' windows are compared each time.
               Dim Hijas = Principal.MdiChildren
               ' Side by side, the two windows share a top edge; stacked, they share a left edge;
               ' in cascade, neither edge matches.
               Principal.VerticalToolStripMenuItem.PerformClick()
               Assert.Equal(Hijas(0).Top, Hijas(1).Top)
               Assert.NotEqual(Hijas(0).Left, Hijas(1).Left)
               Principal.HorizontalToolStripMenuItem.PerformClick()
               Assert.Equal(Hijas(0).Left, Hijas(1).Left)
               Assert.NotEqual(Hijas(0).Top, Hijas(1).Top)
               Principal.CascadaToolStripMenuItem.PerformClick()
               Assert.NotEqual(Hijas(0).Left, Hijas(1).Left)
               Assert.NotEqual(Hijas(0).Top, Hijas(1).Top)
               Principal.CerrarTodosToolStripMenuItem.PerformClick()
               Assert.Empty(Principal.MdiChildren)
               ' Colabora no se alterna: cada clic abre otra ventana
               Principal.ColaboraConNosotrosToolStripMenuItem.PerformClick()
               Principal.ColaboraConNosotrosToolStripMenuItem.PerformClick()
               Assert.Equal(2, Principal.MdiChildren.OfType(Of frmColabora).Count())
           End Sub)
    End Sub
End Class
