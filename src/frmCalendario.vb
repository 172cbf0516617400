Imports System.IO

Public Class frmCalendario

    Private Sub frmCalendario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PonerNegrita()
    End Sub

    ''' <summary>
    ''' Pone en negrita los dias que tienen un fichero d-m-aaaa.rec en Recordatorios, y solo esos.
    ''' frmDiaSeleccionado la llama al guardar o borrar un recordatorio.
    ''' </summary>
    Public Sub PonerNegrita()
        Dim Lugar As String = Application.StartupPath & "\Recordatorios"
        Dim Fecha As String()
        Calendario.RemoveAllBoldedDates()
        For Each Fichero As String In Directory.GetFiles(Lugar)
            If Fichero.EndsWith(".rec") Then
                Fichero = Fichero.Substring(Lugar.Length + 1)
                Fecha = Fichero.Remove(Fichero.Length - 4, 4).Split("-")
                Calendario.AddBoldedDate(New Date(Fecha(2), Fecha(1), Fecha(0)))
            End If
        Next
        Calendario.UpdateBoldedDates()
    End Sub

    Private Sub Calendario_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles Calendario.DateSelected
        'Abrimos el recordatorio del dia elegido
        Dim Dia As New frmDiaSeleccionado
        Dia.Dia = e.Start
        Dia.MdiParent = Me.MdiParent
        Dia.Show()
    End Sub
End Class
