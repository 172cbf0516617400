Imports Pritavio

Public Class PruebasUtilidades
    Sub New()
        UI(Sub() Limpiar())
    End Sub

    <Fact>
    Sub AcercaDe()
        UI(Sub()
               Principal.AcercaDePritaVioToolStripMenuItem.PerformClick()
               Dim Acerca = Ventana(Of frmAcercade)()
               Assert.Equal("Acerca de PritaVio", Acerca.Text)
               Dim Textos = Acerca.Controls.OfType(Of Label).Select(Function(l) l.Text)
               ' Assert.Subset checks that the second set is a subset of the first, so each of
               ' these three texts must be on some label while other labels may exist.
               Assert.Subset(Textos.ToHashSet(), {"PRITAVIO", "v. 1.43", "Programado por Tomás Vidal 2006"}.ToHashSet())
               ' A second click on the menu item closes the open window.
               Principal.AcercaDePritaVioToolStripMenuItem.PerformClick()
               Assert.True(Acerca.IsDisposed)
               Principal.AcercaDePritaVioToolStripMenuItem.PerformClick()
               Ventana(Of frmAcercade)().Button1.PerformClick()
               Assert.Empty(Principal.MdiChildren)
           End Sub)
    End Sub

    <Fact>
    Sub Calculadora()
        UI(Sub()
               Principal.ToolStripButton2.PerformClick()
               Dim Calculadora = Ventana(Of frmCalculadora)()
               Assert.Equal("Calculadora", Calculadora.Text)
               ' For each character, clicks the single button whose text equals it. Single fails
               ' if no button or more than one matches, so the operators must use these exact
               ' symbols.
               Dim Pulsar = Function(Teclas As String) As String
                                For Each Tecla In Teclas
                                    Calculadora.Controls.OfType(Of Button).Single(Function(b) b.Text = Tecla).PerformClick()
                                Next
                                Return Calculadora.txtPantalla.Text
                            End Function
               Assert.Equal("3", Pulsar("12÷4="))
               ' Every sequence after the first begins with C, so a result never carries over into
               ' the next one.
               Assert.Equal("10", Pulsar("C2.5×4="))
               Assert.Equal("5", Pulsar("C7−2="))
               ' 2+3 followed by +4 gives 9, so pressing + again continues from the running total.
               Assert.Equal("9", Pulsar("C2+3+4="))
               Assert.Contains("Error", Pulsar("C1÷0="))
               Assert.Equal("0", Pulsar("C"))
               Principal.ToolStripButton2.PerformClick()
               Assert.True(Calculadora.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Sub AyudaSoloConSuPagina()
        UI(Sub()
               Assert.True(File.Exists(Ruta("Ayuda.htm")))
               ' The file is removed beforehand, so the wait below sees only a file written during
               ' this test.
               File.Delete(Ruta("xdg-open.txt"))
               File.Move(Ruta("Ayuda.htm"), Ruta("Ayuda.bak"))
               Try
                   Principal.AyudaDePritavioToolStripMenuItem.PerformClick()
               Finally
                   File.Move(Ruta("Ayuda.bak"), Ruta("Ayuda.htm"))
               End Try
               ' Mono no abre la pagina con su programa asociado: se la pide a xdg-open
               Principal.AyudaDePritavioToolStripMenuItem.PerformClick()
               ' Polls for the file up to 50 times, calling Esperar(100) between checks, since the
               ' file may be written after the click returns.
               For Vuelta = 1 To 50
                   If File.Exists(Ruta("xdg-open.txt")) Then Exit For
                   Esperar(100)
               Next
               ' The file must hold a single line: the full path of the help page beside the
               ' application.
               Assert.Equal({Path.Combine(Application.StartupPath, "Ayuda.htm")}, File.ReadAllLines(Ruta("xdg-open.txt")))
               Assert.False(Principal.IsDisposed)
           End Sub)
    End Sub
End Class
