''' <summary>
''' Variables globales del programa, compartidas por todas las ventanas.
''' </summary>
Module complementos
    ' Paciente para el que se abre la siguiente ventana
    Public Nombre As String
    ' Que hacer al cerrar: "preguntar", "guardar" o "no guardar"
    Public Guardamos As String
    Public HoraInicial As Date

    ' Datos del medico, leidos de Sistema\usuario.dat
    Public Medico As String
    Public Colegiado As String
    Public Direccion As String
    Public Consulta As String
    Public Telefono As String
    Public Especialidad As String

    ' Programas externos, leidos de Sistema\externo.dat
    Public NombresExternos(2) As String
    Public RutasExternos(2) As String

    Public NumeroPacientes As Integer
End Module
