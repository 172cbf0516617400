''' <summary>
''' Form whose load handler is empty, so it adds no behaviour.
''' </summary>
Public Class frmCopia

    Private Sub frmCopia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
