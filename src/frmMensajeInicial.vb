''' <summary>
''' Muestra el mensaje de Sistema\ini.mis al iniciar; SplashScreen1 pone Mensaje antes de Show.
''' </summary>
Public Class frmMensajeInicial
    Public Mensaje As String

    Private Sub frmMensajeInicial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtMensaje.Text = Mensaje
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
