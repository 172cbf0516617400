''' <summary>
''' Lists the .rtf files in the folder Donde under the startup path, filtered by the search box, and
''' opens the double-clicked one in a new frmInforme under the same MDI parent. Donde,
''' NombrePaciente and Plantilla must be set before the form loads, because loading fills the list,
''' and every keystroke rebuilds it.
''' </summary>
Public Class frmSeleccionador

    Public Donde As String
    Public NombrePaciente As String
    Public Plantilla As String

    Private Sub frmSeleccionador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RellenaLista()
        txtCadena.Focus()
    End Sub

    Private Sub RellenaLista()
        Lista.Items.Clear()
        Dim Origen As String = Application.StartupPath & Donde
        For Each Fitxer As String In IO.Directory.GetFiles(Origen)
            If Fitxer.EndsWith(".rtf") = True Then
                ' Cutting the folder and separator, then the four-character extension, turns
                ' "C:\App\Recetas\Ana.rtf" into "Ana"; the case-sensitive EndsWith skips ".RTF"
                ' names.
                Fitxer = Fitxer.Substring(Origen.Length + 1)
                Fitxer = Fitxer.Remove(Fitxer.Length - 4, 4)
                ' An empty search text matches every name, so all files are listed.
                If InStr(Fitxer.ToUpper, txtCadena.Text.ToUpper, vbTextCompare) > 0 Then
                    Lista.Items.Add(Fitxer)
                End If
            Else
                Continue For
            End If
        Next
        ' Plantilla follows the count directly, so it must carry its own leading space.
        Label1.Text = "Existen un total de " & Lista.Items.Count & Plantilla
    End Sub

    Private Sub txtCadena_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCadena.TextChanged
        RellenaLista()
    End Sub

    Private Sub Lista_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lista.MouseDoubleClick
        If Lista.SelectedItem = "" Then Exit Sub
        Dim Visor As New frmInforme
        Visor.MdiParent = Me.MdiParent
        complementos.Nombre = NombrePaciente
        Visor.NombreForm = "Receta de " & complementos.Nombre
        ' Un informe guardado se abre con el nombre de su fichero, y se guarda sobre el mismo.
        If TypeOf Me Is frmInformesGuardados Then Visor.NombreForm = Lista.SelectedItem
        ' Adds back the ".rtf" removed for display.
        Visor.Planti = Donde & "\" & Lista.SelectedItem & ".rtf"
        Visor.Show()
        Me.Close()
    End Sub
End Class
