Imports System.IO

Public Class frmRecordar

    ''' <summary>
    ''' Shows the current start-up message if ini.mis exists; otherwise the box stays empty.
    ''' </summary>
    Private Sub frmRecordar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If File.Exists(Application.StartupPath & "\Sistema\ini.mis") Then
            Dim Entrada As New StreamReader(Application.StartupPath & "\Sistema\ini.mis")
            txtMensaje.Text = Entrada.ReadToEnd
            Entrada.Close()
        End If
    End Sub

    ''' <summary>
    ''' Text made only of spaces counts as empty. Any other text is written exactly as typed, with
    ''' no newline added, replacing the file.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Sin texto se borra el fichero, y la ventana intermedia ya no muestra ningun mensaje
        If txtMensaje.Text.Trim = "" Then
            ' File.Delete does not fail when the file is already absent, so emptying an already
            ' empty message also works.
            File.Delete(Application.StartupPath & "\Sistema\ini.mis")
        Else
            Dim Salida As New StreamWriter(Application.StartupPath & "\Sistema\ini.mis")
            Salida.Write(txtMensaje.Text)
            Salida.Close()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without changing ini.mis.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
