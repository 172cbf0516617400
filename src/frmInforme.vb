Public Class frmInforme

    ''' <summary>
    ''' Titulo de la ventana, y nombre con el que se guarda en Informes.
    ''' </summary>
    Public NombreForm As String
    ''' <summary>
    ''' Plantilla RTF, relativa a la carpeta del programa y empezando por una barra invertida.
    ''' </summary>
    Public Planti As String
    ''' <summary>
    ''' Texto que va en el lugar de [TEXTO]; sin el queda vacio.
    ''' </summary>
    Public Evolucion As String

    Private Sub frmInforme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = NombreForm
        txtInforme.LoadFile(Application.StartupPath & Planti)

        'Ponemos los datos del medico, del paciente y la fecha en las marcas de la plantilla
        Poner("[MEDICO]", Medico)
        Poner("[COLEGIADO]", Colegiado)
        Poner("[ESPECIALIDAD]", Especialidad)
        Poner("[CONSULTA]", Consulta)
        Poner("[DIRECCION]", Direccion)
        Poner("[TELEFONO]", Telefono)
        Poner("[PACIENTE]", complementos.Nombre)
        Poner("[FECHA]", Format(Now, "long date"))
        Poner("[TEXTO]", Evolucion)
    End Sub

    ''' <summary>
    ''' Cambia cada aparicion de la marca por el valor, con el formato que tenia la marca.
    ''' </summary>
    Protected Sub Poner(ByVal Marca As String, ByVal Valor As String)
        Dim Posicion As Integer = txtInforme.Find(Marca)
        While Posicion >= 0
            txtInforme.Select(Posicion, Marca.Length)
            txtInforme.SelectedText = (Valor & "").Replace(vbCrLf, vbLf)
            Posicion = txtInforme.Find(Marca)
        End While
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Guardamos el documento en la carpeta de informes
        txtInforme.SaveFile(Application.StartupPath & "\Informes\" & Me.Text & ".rtf")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
