Public Class PruebaInicio
    <Fact>
    Sub Inicio()
        UI(Sub()
               Assert.Equal("2 pacientes. 1 notas", EstaInicial)
               Principal.ToolStripButton3.PerformClick()
               Dim Lista = Principal.MdiChildren.OfType(Of Pritavio.frmAbrir).Single()
               Assert.Equal(2, Lista.Lista.Items.Count)
               Contestar(DialogResult.Cancel)
               Lista.Lista.SelectedIndex = 0
               Lista.Button3.PerformClick()
               Assert.Equal(0, Pendientes())
               Assert.Equal(2, Lista.Lista.Items.Count)
               Throw New Exception("propaga?")
           End Sub)
    End Sub
End Class
