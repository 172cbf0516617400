''' <summary>
''' Lists the .rtf consent templates in the Consentimientos folder under the startup path, then
''' prefills the patient's name, and the address and age from the open MDI window whose caption
''' matches complementos.Nombre. Load fills the list before it scans the windows. When the user
''' confirms, the form checks that the chosen template exists. It then passes the template path and
''' every typed field to a new frmConsentimiento in the same MDI parent and closes itself.
''' </summary>
Public Class frmGenerarConsentimiento

     Private Sub frmGenerarConsentimiento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RellenaLista()

        txtNombre.Text = complementos.Nombre

        Dim forma As Form
        ' From here on any runtime error, such as an open child that is not a frmPaciente, is skipped
        ' and execution continues with the next statement.
        On Error Resume Next
        For Each forma In Me.MdiParent.MdiChildren
            ' The patient window is found only by its caption, and the assignment below treats
            ' that window as a frmPaciente.
            If forma.Text = complementos.Nombre Then
                Dim forma_paciente As frmPaciente
                forma_paciente = forma
                txtDireccion.Text = forma_paciente.txtDireccion.Text & " - " & forma_paciente.txtPoblacion.Text
                ' The representative's address starts as a copy of the patient's address, which
                ' the user can then edit.
                txtDireccionRepresentante.Text = txtDireccion.Text
                Dim fecha_nacimiento As Date
                'Calculo de edad
                ' A blank or unreadable birth date leaves the age blank.
                If forma_paciente.txtFecha.Text.Trim = "" Or Not IsDate(forma_paciente.txtFecha.Text) Then
                    txtEdad.Text = ""
                    ' Exit Sub also stops the scan of any remaining child windows.
                    Exit Sub
                Else
                    'Fecha de nacimiento
                    fecha_nacimiento = CDate(forma_paciente.txtFecha.Text)
                    'Fecha actual
                    Dim fecha_actual As Date = DateTime.Now
                    Dim EDAD As Integer
                    ' Whole years, one less until this year's birthday has come. A future birth date
                    ' gives a negative value and a blank age.
                    EDAD = fecha_actual.Year - fecha_nacimiento.Year
                    ' For someone born in June, checked in March, the year difference of 24
                    ' becomes 23, because this year's birthday lies after today.
                    If fecha_actual < fecha_nacimiento.AddYears(EDAD) Then EDAD = EDAD - 1
                    If EDAD > 0 Then
                        txtEdad.Text = EDAD.ToString
                    ElseIf EDAD = 0 Then
                        txtEdad.Text = "0"
                    Else
                        txtEdad.Text = ""
                    End If


                End If
            End If
        Next forma
    End Sub

    Private Sub RellenaLista()
        Lista.Items.Clear()
        Dim directorio As String = Application.StartupPath + "\Consentimientos"
        ' This runs before On Error Resume Next in Load, so if the folder is missing, GetFiles
        ' raises an error that is not skipped.
        Dim archivos As String() = IO.Directory.GetFiles(directorio)
        Dim archivo As String
        For Each archivo In archivos
            ' The suffix test is case-sensitive, so a template ending in ".RTF" is not listed.
            If archivo.EndsWith(".rtf") Then
                ' The folder path and its backslash are removed, and then the four-character
                ' extension, so "...\Consentimientos\Cirugia.rtf" is listed as "Cirugia".
                archivo = archivo.Substring(directorio.Length + 1)
                archivo = archivo.Remove(archivo.Length - 4, 4)
                Lista.Items.Add(archivo)
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The path is rebuilt from the list text, and if no such file exists the click does
        ' nothing.
        If Not System.IO.File.Exists(Application.StartupPath + "\Consentimientos\" & Lista.Text & ".rtf") Then
        Else
            If txtEdad.Text = "" Then
                ' Blank ages are sent as runs of spaces, eight for the patient and nine for the
                ' representative, not as empty text.
                txtEdad.Text = (Space(8))
            End If
            If txtEdadRepresentante.Text = "" Then
                txtEdadRepresentante.Text = (Space(9))
            End If
            TodoCorrecto()
        End If

    End Sub

    Private Sub TodoCorrecto()
        Dim consentimiento As New frmConsentimiento
        ' The consent window opens inside the same main window as this form.
        consentimiento.MdiParent = Me.MdiParent

        consentimiento.Plantilla = Application.StartupPath + "\Consentimientos\" & Lista.Text & ".rtf"

        consentimiento.Nombre = txtNombre.Text
        consentimiento.Direccion = txtDireccion.Text
        consentimiento.DNI = txtDNI.Text
        consentimiento.Edad = txtEdad.Text

        consentimiento.NombreRepre = txtNombreRepresentante.Text
        consentimiento.DireccionRepre = txtDireccionRepresentante.Text
        consentimiento.DNIRepre = txtDNIRepresentante.Text
        consentimiento.Parentesco = txtParentesco.Text
        consentimiento.EdadRepre = txtEdadRepresentante.Text

        consentimiento.Preparacion = txtPreparacion.Text
        consentimiento.Riesgos = txtRiesgos.Text

        consentimiento.Show()

        Me.Close()
    End Sub


End Class
