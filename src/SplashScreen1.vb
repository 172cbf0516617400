' Counts timer ticks on a splash form; on the fourth tick it stops the timer, shows a message form
' with the text of Sistema\ini.mis if that file exists, then closes itself.
Imports System.IO
Public NotInheritable Class SplashScreen1
    Public Temporizador

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The count restarts at zero on each load.
        Temporizador = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Temporizador += 1
        ' Counting 1, 2, 3, 4, only the fourth tick passes this test.
        If Temporizador > 3 Then
            ' Stopping first keeps later ticks from opening the message form again.
            Timer1.Stop()
            If File.Exists(Application.StartupPath & "\Sistema\ini.mis") Then
                ' Si el archivo existe, mostrar el mensaje previo...
                Dim frm As New frmMensajeInicial
                Dim objReader As New System.IO.StreamReader(Application.StartupPath & "\Sistema\ini.mis")
                frm.Mensaje = objReader.ReadToEnd()
                objReader.Close()
                frm.Show()
            End If
            ' The splash form closes whether or not the file was found.
            Me.Close()
        End If
    End Sub


End Class
