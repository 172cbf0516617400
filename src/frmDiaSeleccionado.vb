' Shows and edits the reminder note for one day, stored as a text file in the Recordatorios folder
' under the startup path. The caller must set Dia before the form loads, because Load derives the
' file name from it and fills the text box with any saved note. Saving writes the note, or deletes
' the file when the text is empty, then calls PonerNegrita on open Calendario children of Form1.
Imports System.IO

Public Class frmDiaSeleccionado
    Public Dia As DateTime
    Private NombreFichero As String
    

    Private Sub frmDiaSeleccionado_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Dia.ToLongDateString
        ' Parts are not zero-padded, so day 5 of month 3 yields a name beginning "5-3-".
        NombreFichero = Dia.Day.ToString & "-" & Dia.Month.ToString & "-" & Dia.Year.ToString & ".rec"

        If File.Exists(Application.StartupPath & "\Recordatorios\" & NombreFichero) Then
            Dim Entrada As New StreamReader(Application.StartupPath & "\Recordatorios\" & NombreFichero)
            txtRecordatorio.Text = Entrada.ReadToEnd
            Entrada.Close()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtRecordatorio.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any error in this handler is skipped and execution continues with the next line; a failed
        ' save or delete is reported below and the window stays open with the note.
        On Error Resume Next
        Dim frm As Form
        ' An empty note removes the day's file instead of saving an empty one.
        If txtRecordatorio.Text = "" Then
            If File.Exists(Application.StartupPath & "\Recordatorios\" & NombreFichero) = True Then
                File.Delete(Application.StartupPath & "\Recordatorios\" & NombreFichero)
            End If
        Else
            Dim Salida As New StreamWriter(Application.StartupPath & "\Recordatorios\" & NombreFichero)

            ' WriteLine adds a trailing line break, which Load reads back into the text.
            Salida.WriteLine(txtRecordatorio.Text)
            Salida.Close()
        End If
        If Err.Number <> 0 Then
            MessageBox.Show("No se ha podido guardar el recordatorio", "Recordatorio", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        For Each frm In Form1.MdiChildren()
            If frm.Text = "Calendario" Then
                Dim MiCalendario As frmCalendario = frm
                MiCalendario.PonerNegrita()
            End If
        Next


        Me.Close()
    End Sub
End Class
