Imports System.IO

Public Class frmPersonalizar

    ''' <summary>
    ''' Fills the fields from the shared globals, so reopening the window shows the values last
    ''' accepted in this session.
    ''' </summary>
    Private Sub frmPersonalizar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtMedico.Text = Medico
        txtColegiado.Text = Colegiado
        txtDireccion.Text = Direccion
        txtConsulta.Text = Consulta
        txtTelefono.Text = Telefono
        txtEspecialidad.Text = Especialidad
    End Sub

    ''' <summary>
    ''' The globals are updated before writing, so they change even if writing usuario.dat then
    ''' fails. The file is overwritten with six lines.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Los datos valen desde ya para los informes
        Medico = txtMedico.Text
        Colegiado = txtColegiado.Text
        Direccion = txtDireccion.Text
        Consulta = txtConsulta.Text
        Telefono = txtTelefono.Text
        Especialidad = txtEspecialidad.Text

        'Se guardan en el mismo orden en que Form1 los lee al iniciar
        Dim Salida As New StreamWriter(Application.StartupPath & "\Sistema\usuario.dat")
        Salida.WriteLine(Medico)
        Salida.WriteLine(Colegiado)
        Salida.WriteLine(Direccion)
        Salida.WriteLine(Consulta)
        Salida.WriteLine(Telefono)
        Salida.WriteLine(Especialidad)
        Salida.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel closes the window without touching the globals or the file.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
