Imports System.IO

Public Class frmExternos

    Private Sub frmExternos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Si no existe el fichero empezamos en blanco
        If File.Exists(Application.StartupPath & "\Sistema\externo.dat") = False Then Exit Sub

        Dim Entrada As New StreamReader(Application.StartupPath & "\Sistema\externo.dat")
        txtNombre1.Text = Entrada.ReadLine()
        txtRuta1.Text = Entrada.ReadLine()
        txtNombre2.Text = Entrada.ReadLine()
        txtRuta2.Text = Entrada.ReadLine()
        txtNombre3.Text = Entrada.ReadLine()
        txtRuta3.Text = Entrada.ReadLine()
        Entrada.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Se guardan en el orden en que Form1 los lee: nombre y ruta de cada programa.
        'El menu los muestra desde el siguiente inicio.
        Dim Salida As New StreamWriter(Application.StartupPath & "\Sistema\externo.dat")
        Salida.WriteLine(txtNombre1.Text)
        Salida.WriteLine(txtRuta1.Text)
        Salida.WriteLine(txtNombre2.Text)
        Salida.WriteLine(txtRuta2.Text)
        Salida.WriteLine(txtNombre3.Text)
        Salida.WriteLine(txtRuta3.Text)
        Salida.Close()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Buscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button4.Click, Button5.Click
        'Elegimos el programa con el dialogo de abrir
        If Abrir.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If sender Is Button3 Then txtRuta1.Text = Abrir.FileName
        If sender Is Button4 Then txtRuta2.Text = Abrir.FileName
        If sender Is Button5 Then txtRuta3.Text = Abrir.FileName
    End Sub
End Class
