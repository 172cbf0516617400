''' <summary>
''' Consentimiento informado: un informe cuya plantilla esta en Consentimientos y que ademas lleva
''' los datos del paciente y de su representante.
''' </summary>
Public Class frmConsentimiento
    ''' <summary>
    ''' Ruta completa de la plantilla, Consentimientos\nombre.rtf.
    ''' </summary>
    Public Plantilla As String
    Public Nombre As String
    Public Direccion As String
    Public DNI As String
    ' Una edad vacia llega como espacios, para escribirla a mano en el papel
    Public Edad As String
    Public NombreRepre As String
    Public DireccionRepre As String
    Public DNIRepre As String
    Public Parentesco As String
    Public EdadRepre As String
    Public Preparacion As String
    Public Riesgos As String

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        'frmInforme carga la plantilla y pone los datos del medico y la fecha
        Dim Fichero As String = Mid(Plantilla, InStrRev(Plantilla, "\") + 1)
        NombreForm = Fichero.Remove(Fichero.Length - 4, 4) & " de " & Nombre
        Planti = Plantilla.Substring(Application.StartupPath.Length)
        MyBase.OnLoad(e)

        Poner("[NOMBRE]", Nombre)
        Poner("[DIRECCION_PACIENTE]", Direccion)
        Poner("[DNI]", DNI)
        Poner("[EDAD]", Edad)
        Poner("[REPRESENTANTE]", NombreRepre)
        Poner("[DIRECCION_REPRESENTANTE]", DireccionRepre)
        Poner("[DNI_REPRESENTANTE]", DNIRepre)
        Poner("[PARENTESCO]", Parentesco)
        Poner("[EDAD_REPRESENTANTE]", EdadRepre)
        Poner("[PREPARACION]", Preparacion)
        Poner("[RIESGOS]", Riesgos)
    End Sub
End Class
