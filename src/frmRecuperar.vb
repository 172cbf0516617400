Public Class frmRecuperar

    Dim Visual As frmCopia
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Valido As Boolean = False
        If CB1.Checked = False And CB2.Checked = False And CB3.Checked = False And CB4.Checked = False And CB5.Checked = False And CB6.Checked = False Then
            Label1.Text = "Seleccione al menos un elemento a guardar"
            Form1.Pausa(2)
            Label1.Text = "Seleccione la ubicacion de la carpeta Backup Pritavio"
            Exit Sub
        End If

        If FolderBrowser.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' Only the Backup Pritavio folder itself is accepted, matched case-insensitively: "D:\Backup
        ' Pritavio" passes, but "D:\Backup Pritavio\Recetas" is rejected because of the separator
        ' after the name, the one the running system puts in the chosen path.
        If InStr(FolderBrowser.SelectedPath, "Backup Pritavio" & IO.Path.DirectorySeparatorChar, vbTextCompare) > 0 Then
            Valido = False
        Else
            If InStr(FolderBrowser.SelectedPath, "Backup Pritavio", vbTextCompare) > 0 Then
                Valido = True
            Else
                Valido = False
            End If
        End If

        If Valido = True Then
            Label1.Text = "Directorio valido"
            Visual = New frmCopia
            Visual.Show()
            If CB1.Checked = True Then
                Copiar("\Pacientes", FolderBrowser.SelectedPath, "Recuperando pacientes")
            End If
            If CB2.Checked = True Then
                Copiar("\Informes", FolderBrowser.SelectedPath, "Recuperando informes")
            End If
            If CB3.Checked = True Then
                Copiar("\Documentos", FolderBrowser.SelectedPath, "Recuperando documentos")
            End If
            If CB4.Checked = True Then
                Copiar("\Pruebas", FolderBrowser.SelectedPath, "Recuperando pruebas")
            End If
            If CB5.Checked = True Then
                Copiar("\Recetas", FolderBrowser.SelectedPath, "Recuperando recetas")
            End If
            If CB6.Checked = True Then
                Copiar("\Sistema", FolderBrowser.SelectedPath, "Recuperando archivos de sistema")
            End If
            Visual.Label1.Text = "Exito en la recuperacion de los datos"
            Form1.Pausa(2)
            Visual.Close()
            Label1.Text = "Seleccione la ubicacion de la carpeta Backup Pritavio"
        Else
            Label1.Text = "Directorio NO valido"
            Form1.Pausa(2)
            Label1.Text = "Seleccione la ubicacion de la carpeta Backup Pritavio"
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Copies from the backup subfolder Lugar into the same subfolder under the application folder.
    ''' </summary>
    Private Sub Copiar(ByVal Lugar As String, ByVal Backup As String, ByVal Mensaje As String)
        Dim Origen As String = Application.StartupPath & Lugar
        Dim Destino As String = Backup & Lugar
        ' A kind missing from the backup is reported for a second and skipped; the other kinds
        ' still run.
        If IO.Directory.Exists(Destino) = False Then
            Visual.Label1.Text = "No existe el directorio " & Lugar
            Form1.Pausa(1)
            Exit Sub
        End If
        Visual.Label1.Text = Mensaje
        ' Lets the label repaint before the copy loop blocks the interface.
        Application.DoEvents()
        For Each File As String In IO.Directory.GetFiles(Destino)
            ' Cutting Destino and its separator leaves the bare file name, so "D:\Backup
            ' Pritavio\Recetas\a.rtf" gives "a.rtf"; files in subfolders are not copied.
            If IO.File.Exists(Origen & "\" & File.Substring(Destino.Length + 1)) = True Then
                ' Keeping the existing file means doing nothing.
                If RB1.Checked = True Then
                ElseIf RB2.Checked = True Then
                    ' The copy overwrites the existing file, which stays as it was if the copy fails.
                    IO.File.Copy(File, Origen & "\" & File.Substring(Destino.Length + 1), True)
                End If
            Else ' El archivo no existia en destino
                IO.File.Copy(File, Origen & "\" & File.Substring(Destino.Length + 1))
            End If
        Next
    End Sub

End Class
