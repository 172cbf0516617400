''' <summary>
''' El seleccionador de plantillas sobre la carpeta Informes: lista los informes guardados y abre
''' el elegido con el nombre de su fichero, de modo que al guardarlo se escribe el mismo fichero.
''' </summary>
Public Class frmInformesGuardados

    Public Sub New()
        InitializeComponent()
        Donde = "\Informes"
        Plantilla = " informes guardados"
    End Sub
End Class
