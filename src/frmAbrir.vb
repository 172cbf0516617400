''' <summary>
''' Lists the patients stored as .dat files in the Pacientes folder under the startup path, filtered
''' by the text in txtCadena, and lets the user open, create or delete them, or list only those with
''' a .not file. Each open path first assigns the shared Nombre and then creates and shows a
''' frmPaciente as a child of this form's MDI parent. Before opening, the MDI children are scanned,
''' and a patient whose name already matches a child window title is not opened again. Deleting a
''' patient or changing the search text rebuilds the list through ListaPacientes.
''' </summary>
Public Class frmAbrir
    Private Sub frmAbrir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ListaPacientes()
        ' Focus is moved to the search box on the timer's first tick rather than here, and the
        ' tick handler turns the timer off so this happens once.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Rebuilds the list and the count label from the folder contents on every call.
    ''' </summary>
    Private Sub ListaPacientes()
        Dim dir As String
        Dim Archivos() As String
        Dim Archivo As String

        Lista.Items.Clear()
        dir = Application.StartupPath & "\Pacientes"
        Archivos = System.IO.Directory.GetFiles(dir)
        For Each Archivo In Archivos
            ' EndsWith here is case-sensitive, so a file ending in ".DAT" is not listed.
            If Archivo.EndsWith(".dat") Then
                ' For dir "C:\App\Pacientes", "C:\App\Pacientes\Ana Ruiz.dat" becomes "Ana
                ' Ruiz.dat" (folder plus backslash dropped), then "Ana Ruiz" after removing the
                ' four-character extension.
                Archivo = Archivo.Substring(dir.Length + 1)
                Archivo = Archivo.Remove(Archivo.Length - 4, 4)
                ' InStr returns 1 for an empty search string, so an empty box lists every patient.
                If InStr(Archivo.ToUpper, txtCadena.Text.ToUpper, CompareMethod.Text) > 0 Then
                    Lista.Items.Add(Archivo)
                End If
            Else
            End If
        Next Archivo
        Label1.Text = "Existen un total de " & Lista.Items.Count & " pacientes listados"
        Form1.Estadisticas()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Nombre = Lista.SelectedItem
        ' With nothing selected SelectedItem is Nothing, which VB compares equal to "", so nothing
        ' happens.
        If Nombre = "" Then Exit Sub
        Dim Ventana As Form
        ' If the patient is already open the handler exits and this dialog stays open.
        For Each Ventana In MdiParent.MdiChildren
            If Ventana.Text = Nombre Then Exit Sub
        Next Ventana
        Dim Formu As New frmPaciente
        Formu.MdiParent = Me.MdiParent
        Formu.Show()
        Formu.TabControl1.SelectedIndex = 1
        Me.Close()
    End Sub

    Private Sub Lista_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lista.MouseDoubleClick
        Nombre = Lista.SelectedItem
        If Nombre = "" Then Exit Sub
        Dim Ventana As Form
        For Each Ventana In MdiParent.MdiChildren
            If Ventana.Text = Nombre Then Exit Sub
        Next Ventana
        Dim Formu As New frmPaciente
        Formu.MdiParent = Me.MdiParent
        Formu.Show()
        Formu.TabControl1.SelectedIndex = 1
        ' Unlike Button1, a double-click leaves this dialog open and returns focus to it so more
        ' patients can be opened.
        Me.Focus()
    End Sub

    Private Sub Lista_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lista.SelectedIndexChanged

    End Sub

    Private Sub txtCadena_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCadena.TextChanged
        Call ListaPacientes()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Lista.SelectedItem = "" Then Exit Sub
        If MessageBox.Show("Confirme que desea borrar los ficheros correspondientes al paciente " & Lista.SelectedItem, "Confirmación de borrado", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button2) = DialogResult.OK Then
            Dim Ventana As Form
            For Each Ventana In MdiParent.MdiChildren
                ' Open windows for the patient are closed before its files are deleted.
                If Ventana.Text = Lista.SelectedItem Then Ventana.Close()
            Next Ventana
            ' File.Delete does not fail when the file is absent, so a patient without a .txt or
            ' .not file is still removed.
            System.IO.File.Delete(Application.StartupPath & "\Pacientes\" & Lista.SelectedItem & ".dat")
            System.IO.File.Delete(Application.StartupPath & "\Pacientes\" & Lista.SelectedItem & ".txt")
            System.IO.File.Delete(Application.StartupPath & "\Pacientes\" & Lista.SelectedItem & ".not")
            Call ListaPacientes()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' A blank or whitespace-only name is rejected, but the untrimmed text is used for the file
        ' names.
        If txtCadena.Text.Trim = "" Then Exit Sub
        If System.IO.File.Exists(Application.StartupPath & "\Pacientes\" & txtCadena.Text & ".dat") Then
            If MessageBox.Show("Ya existe un paciente con ese nombre. Pulse Aceptar para abrir este paciente o Cancelar para cambiar el nombre", "No puede crearse el fichero", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button1) = DialogResult.OK Then
                Nombre = txtCadena.Text
                Dim Ventana As Form
                For Each Ventana In MdiParent.MdiChildren
                    If Ventana.Text = Nombre Then Exit Sub
                Next Ventana
                Dim Formu As New frmPaciente
                Formu.MdiParent = Me.MdiParent
                Formu.Show()
                Me.Close()
            Else
                ' Cancel selects the whole name so the user can type a different one.
                txtCadena.Focus()
                txtCadena.SelectionStart = 0
                txtCadena.SelectionLength = txtCadena.Text.Length
            End If
        Else
            ' File.Create returns an open stream, and closing it at once leaves an empty .dat file
            ' without keeping it locked.
            System.IO.File.Create(Application.StartupPath & "\Pacientes\" & txtCadena.Text & ".dat").Close()
            Dim Fichero As New System.IO.StreamWriter(Application.StartupPath & "\Pacientes\" & txtCadena.Text & ".txt")
            Fichero.WriteLine(txtCadena.Text)
            Fichero.Close()
            Nombre = txtCadena.Text
            Dim Formu As New frmPaciente
            Formu.MdiParent = Me.MdiParent
            Formu.Show()
            ' New patients open on the first tab, while existing ones open on the second.
            Formu.TabControl1.SelectedIndex = 0
            Me.Close()
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim dir As String
        Dim Archivos() As String
        Dim Archivo As String

        ' This list ignores the search text and does not call Form1.Estadisticas.
        Lista.Items.Clear()
        dir = Application.StartupPath & "\Pacientes"
        Archivos = System.IO.Directory.GetFiles(dir)
        For Each Archivo In Archivos
            If Archivo.EndsWith(".not") Then
                Archivo = Archivo.Substring(dir.Length + 1)
                Archivo = Archivo.Remove(Archivo.Length - 4, 4)
                Lista.Items.Add(Archivo)
            End If
        Next Archivo
        Label1.Text = Lista.Items.Count & " pacientes tienen notas pendientes"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' This local Nombre hides the shared one, so the shared value is set through
        ' complementos.Nombre.
        Dim Nombre As String
        If Lista.Items.Count = 0 Then Exit Sub
        ' Lists of more than ten patients need confirmation before all are opened.
        If Lista.Items.Count > 10 Then
            If MessageBox.Show("¿Quiere abrir los " & Lista.Items.Count.ToString & " pacientes?", "Confirme la apertura", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = DialogResult.Cancel Then Exit Sub
        End If
        For Each Nombre In Lista.Items
            Dim Noabierto As Boolean = True
            complementos.Nombre = Nombre
            Dim Ventana As Form
            For Each Ventana In MdiParent.MdiChildren
                ' A flag is used instead of Exit Sub so the remaining listed patients are still
                ' processed.
                If Ventana.Text = complementos.Nombre Then Noabierto = False
            Next Ventana
            If Noabierto Then
                Dim Formu As New frmPaciente
                Formu.MdiParent = Me.MdiParent
                Formu.Show()
                Formu.TabControl1.SelectedIndex = 1
            End If
        Next
        Me.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtCadena.Focus()
        Timer1.Enabled = False
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub txtCadena_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCadena.Enter
        ' Selecting all on entry lets new typing replace the previous filter.
        txtCadena.SelectAll()
    End Sub
End Class
