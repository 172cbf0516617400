' Shows and edits one patient's record, whose files under Pacientes are named after the window
' title taken from complementos.Nombre on load. Loading fills the town and company lists from
' files under Sistema. AbrePaciente then reads the history (.dat), the six-line personal data file
' (.txt) and the optional notes (.not), and GuardaTodo writes the same three files back in the
' same order. Changes to the birth date and company fields update the age label and the logos
' through their TextChanged handlers. A timer blinks the window icon while a notes file exists,
' toolbar buttons and keyboard shortcuts open report, consent and document windows, and the Cerrar
' flag decides whether closing still applies the saving option.
Imports System.IO
Public Class frmPaciente

#Region "Declaraciones"
    Public Icono As Icon ' icono original
    Public IconoAlerta As Icon ' icono de alerta
    ''' <summary>
    ''' While True, FormClosing applies complementos.Guardamos. The Ctrl+S path and FormClosing itself
    ''' set it False.
    ''' </summary>
    Dim Cerrar As Boolean
    ''' <summary>
    ''' Tick counter for the notes icon animation in Timer1_Tick, cycling through 1 and 2 and back
    ''' to 0.
    ''' </summary>
    Dim parity As Integer
#End Region

#Region "Eventos"
    Private Sub frmPaciente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim MiStream As StreamReader
        Dim Continuar As Boolean = True
        Dim Poblacion As String
        Dim MiStream2 As StreamReader
        Dim Continuar2 As Boolean = True
        Dim Compania As String

        ' Set here so that the first FormClosing applies the saving option.
        Cerrar = True

        ' The title is also the file base name: every path under Pacientes below is built from
        ' Me.Text, so changing the title changes which files are read, written and deleted.
        Me.Text = complementos.Nombre

        Icono = Me.Icon
        ' An Iconizador is created only to take its Icon as the alert image for Timer1_Tick, then
        ' disposed.
        Dim O As New Iconizador
        IconoAlerta = O.Icon
        O.Dispose()


        ' Town suggestions are optional: without local.dat the list stays empty.
        If System.IO.File.Exists(Application.StartupPath + "\Sistema\local.dat") Then
            MiStream = New StreamReader(Application.StartupPath + "\Sistema\local.dat")
            ' Reading stops at a line reading exactly "fin", and that line is not added to the
            ' list, or at the end of a file that lacks it.
            While Continuar = True
                Poblacion = MiStream.ReadLine
                If Poblacion = "fin" Or Poblacion Is Nothing Then Exit While Else txtPoblacion.Items.Add(Poblacion)
            End While
            MiStream.Close()
        End If


        ' Fills the company list with the same stop rule as the town list; the chosen text picks
        ' the logo in txtCompañia_TextChanged.
        If System.IO.File.Exists(Application.StartupPath + "\Sistema\compa.dat") Then
            MiStream2 = New StreamReader(Application.StartupPath + "\Sistema\compa.dat")
            While Continuar2 = True
                Compania = MiStream2.ReadLine
                If Compania = "fin" Or Compania Is Nothing Then Exit While Else txtCompañia.Items.Add(Compania)
            End While
            MiStream2.Close()
        End If

        AbrePaciente()

    End Sub

    ''' <summary>
    ''' Loads the patient files into the controls, and also serves ToolStripButton4 to discard
    ''' unsaved edits. The .dat and .txt files must exist, because their readers are opened without
    ''' a check, while the .not file is read only when present.
    ''' </summary>
    Private Sub AbrePaciente()
        Dim Lector As StreamReader
        Dim Historia As New StreamReader(Application.StartupPath + "\Pacientes\" + Me.Text + ".dat")
        txtHistoria.Text = Historia.ReadToEnd
        Historia.Close()
        ' Puts the caret at the end of the history, so ToolStripButton5 inserts the date after the
        ' last entry unless the user moves the caret.
        txtHistoria.SelectionStart = txtHistoria.Text.Length
        txtHistoria.SelectionLength = 0

        ' Six lines in fixed order; GuardaTodo writes them in the same order, so both methods must
        ' change together. A shorter file gives Nothing from ReadLine, which leaves the remaining
        ' fields empty.
        Lector = New StreamReader(Application.StartupPath + "\Pacientes\" + Me.Text + ".txt")
        txtNombre.Text = Lector.ReadLine
        txtDireccion.Text = Lector.ReadLine
        txtPoblacion.Text = Lector.ReadLine
        txtTelefono.Text = Lector.ReadLine
        ' Assigning the company raises txtCompañia_TextChanged when the value differs, which swaps
        ' the logos.
        txtCompañia.Text = Lector.ReadLine
        txtFecha.Text = Lector.ReadLine
        Lector.Close()

        If System.IO.File.Exists(Application.StartupPath + "\Pacientes\" + Me.Text + ".not") Then
            Dim Notas As New StreamReader(Application.StartupPath + "\Pacientes\" + Me.Text + ".not")
            txtNotas.Text = Notas.ReadToEnd
            Notas.Close()
        End If

        ' TextChanged on txtFecha fires only when the text actually changes, so this call makes
        ' sure the age label is set even when the loaded date equals the one already shown.
        CalculaEdad()
    End Sub

    ''' <summary>
    ''' Age is shown in whole years, counted from the last birthday, and under one year in whole
    ''' months (days / 30). For example, 400 days shows 1 año and 200 days shows 6 meses. A blank or
    ''' unreadable date shows "???".
    ''' </summary>
    Private Sub CalculaEdad()
        ' This runs on every keystroke in txtFecha, so incomplete dates arrive here; those that
        ' cannot be read show "???". Errors continue with the next statement instead of raising.
        On Error Resume Next
        If txtFecha.Text.Trim = "" Or Not IsDate(txtFecha.Text) Then
            Edad.Text = "???"
            Exit Sub
        End If

        ' CDate reads the text with the same culture rules IsDate just used, so any text that
        ' passed the check converts here.
        Dim Nacimiento As Date = CDate(txtFecha.Text)
        Dim Años As Integer
        Años = Now.Year - Nacimiento.Year
        ' Subtracts one while this year's birthday is still ahead: a birth year five years back
        ' with the birthday later this year gives 5 - 1 = 4. For a birth on 29 February, AddYears
        ' gives 28 February in non-leap years.
        If Now < Nacimiento.AddYears(Años) Then Años = Años - 1

        ' Int truncates in the months branch: 59 days gives 59 / 30 = 1.97, shown as 1, and fewer
        ' than 30 days shows 0 meses.
        If Años > 0 Then
            Edad.Text = Años.ToString & " años de edad"
        ElseIf Años = 0 Then
            ' Años = 0 covers the time before the first birthday.
            Edad.Text = Int(Now.Subtract(Nacimiento).Days / 30).ToString & " meses de edad"
        Else
            ' A birth date even one day in the future gives -1 and lands here.
            Edad.Text = "???"
        End If
    End Sub


    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

#Region "Formato letra"
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The new font keeps only family and size, so any bold or italic style on the history box
        ' is dropped; growth has no upper limit.
        Dim fuente As Font = New Font(txtHistoria.Font.Name, txtHistoria.Font.Size + 2)

        txtHistoria.Font = fuente

    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ' Shrinking stops once the size is below 10: from 11 it goes to 9 and then no further, and
        ' from 10 it goes to 8 and stops.
        If txtHistoria.Font.Size < 10 Then Exit Sub
        Dim fuente As Font = New Font(txtHistoria.Font.Name, txtHistoria.Font.Size - 2)

        txtHistoria.Font = fuente

    End Sub
#End Region


#Region "Compañia"
    Private Sub txtCompañia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCompañia.TextChanged
        ' Pondra el logo que corresponda.
        Select Case txtCompañia.Text

            ' Each case copies the image of the control named after the company into both Logo and
            ' Logotipo. The match is on the whole text, so a partly typed name falls to Case Else.
            Case "Adeslas"
                Me.Logo.Image = Adeslas.Image
                Me.Logotipo.BackgroundImage = Adeslas.Image

            Case "Asisa"
                Me.Logo.Image = Asisa.Image
                Me.Logotipo.BackgroundImage = Asisa.Image

            Case "Caser"
                Me.Logo.Image = Caser.Image
                Me.Logotipo.BackgroundImage = Caser.Image

            Case "Mapfre"
                Me.Logo.Image = Mafre.Image
                Me.Logotipo.BackgroundImage = Mafre.Image

            Case "Privado"
                Me.Logo.Image = Privado.Image
                Me.Logotipo.BackgroundImage = Privado.Image

            Case "Sanitas"
                Me.Logo.Image = Sanitas.Image
                Me.Logotipo.BackgroundImage = Sanitas.Image

            Case "Aegon"
                Me.Logo.Image = Aegon.Image
                Me.Logotipo.BackgroundImage = Aegon.Image

            ' The long and the short Previasa names share one logo.
            Case "DKV Previasa"
                Me.Logo.Image = Previasa.Image
                Me.Logotipo.BackgroundImage = Previasa.Image

            Case "Previasa"
                Me.Logo.Image = Previasa.Image
                Me.Logotipo.BackgroundImage = Previasa.Image

            Case "Antares"
                Me.Logo.Image = Antares.Image
                Me.Logotipo.BackgroundImage = Antares.Image


            ' Any other text, including an empty field, shows the Vacio image in both places.
            Case Else
                ' Se resetea todo a blanco.
                Me.Logo.Image = Vacio.Image
                Me.Logotipo.BackgroundImage = Vacio.Image
        End Select


    End Sub
#End Region

#Region "Fecha de nacimiento"
    Private Sub txtFecha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFecha.KeyPress
        ' Only digits, "/", "-" and backspace (vbBack) are accepted from the keyboard. Pasted text
        ' does not pass through KeyPress.
        Dim permitidos As String = "0123456789/-" & vbBack
        'choose here what to allow
        If InStr(permitidos, e.KeyChar, CompareMethod.Text) = 0 Then e.Handled = True Else e.Handled = False

    End Sub

    ''' <summary>
    ''' Recomputes the age on every change, including the assignment made in AbrePaciente.
    ''' </summary>
    Private Sub txtFecha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFecha.TextChanged
        ' Calculara la edad de acuerdo con la fecha de cumpleanos seleccionada.
        CalculaEdad()
    End Sub
#End Region

#Region "Botones de guardado"

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        GuardaTodo()
    End Sub

    ''' <summary>
    ''' Overwrites the patient's files from the form, and the .txt lines must stay in the order
    ''' AbrePaciente reads them. The first line written is Me.Text, the same title that names the
    ''' files.
    ''' </summary>
    Private Sub GuardaTodo()
        Dim Datos As StreamWriter
        Dim Historia As New StreamWriter(Application.StartupPath + "\Pacientes\" + Me.Text + ".dat")
        Historia.Write(txtHistoria.Text)
        Historia.Close()

        Datos = New StreamWriter(Application.StartupPath + "\Pacientes\" + Me.Text + ".txt")
        Datos.WriteLine(Me.Text)
        Datos.WriteLine(txtDireccion.Text)
        Datos.WriteLine(txtPoblacion.Text)
        Datos.WriteLine(txtTelefono.Text)
        Datos.WriteLine(txtCompañia.Text)
        Datos.WriteLine(txtFecha.Text)
        Datos.Close()

        ' Blank notes remove the .not file instead of leaving an empty one, because Timer1_Tick
        ' blinks the icon whenever that file exists. File.Delete does nothing when the file is
        ' already gone, and both branches end by refreshing Form1.Estadisticas.
        If txtNotas.Text.Trim = "" Then
            System.IO.File.Delete(Application.StartupPath + "\Pacientes\" + Me.Text + ".not")
            Form1.Estadisticas()
        Else
            Dim Notas As New StreamWriter(Application.StartupPath + "\Pacientes\" + Me.Text + ".not")
            Notas.Write(txtNotas.Text)
            Notas.Close()
            Form1.Estadisticas()
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Rereads the saved files only after confirmation; Cancel is the default button, so
        ' pressing Enter keeps the current edits.
        If MessageBox.Show("Confirme que desea volver a abrir el último fichero guardado de " & Me.Text & ", se perderán todos los cambios no guardados", "Reabrir ficheros", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.OK Then AbrePaciente()
    End Sub
#End Region


#Region "Telefono"
    Private Sub txtTelefono_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTelefono.KeyPress
        ' Only digits and backspace get through, so spaces, plus signs or dashes cannot be typed
        ' into the phone number.
        Dim permitidos As String = "0123456789" & vbBack
        'choose here what to allow
        If InStr(permitidos, e.KeyChar, CompareMethod.Text) = 0 Then e.Handled = True Else e.Handled = False

    End Sub

    Private Sub txtTelefono_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTelefono.TextChanged

    End Sub
#End Region


#Region "Insertar fecha e historia"
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Inserts the date at the caret, replacing any selected text.
        txtHistoria.SelectedText = Format(Now.ToString, "long date")
        txtHistoria.ScrollToCaret()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Appends the date on its own line at the end, wherever the caret is, then moves the caret
        ' there. The Ctrl+F shortcut runs the same steps.
        txtHistoria.Text = txtHistoria.Text & vbCrLf & Format(Now.ToString, "long date") & vbCrLf
        txtHistoria.SelectionStart = txtHistoria.TextLength
        txtHistoria.ScrollToCaret()
    End Sub

#End Region


#Region "Cerrar"
    ''' <summary>
    ''' On the first close, applies complementos.Guardamos. "preguntar" asks with Yes as the
    ''' default, "guardar" saves without asking, and "no guardar" or any other value closes without
    ''' saving. The close itself is never stopped.
    ''' </summary>
    Private Sub frmPaciente_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim opción As String

        If Cerrar = True Then
            ' Closing is never cancelled, so this runs once: on program exit Mono raises FormClosing
            ' a second time for the same window.
            Cerrar = False
            opción = complementos.Guardamos
            Select Case opción
                Case "preguntar"
                    If MessageBox.Show("¿Desea guardar los cambios en " & Me.Text & "?", "Guardar cambios", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then GuardaTodo()
                Case "guardar"
                    GuardaTodo()
                Case "no guardar"
                    Exit Sub
            End Select
        End If

    End Sub
#End Region


#Region "Pestanas"
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Only the tab at index 1 enables the font size and date buttons, all of which act on
        ' txtHistoria. The Ctrl+F shortcut checks ToolStripButton6.Enabled, so it works only there
        ' as well.
        If TabControl1.SelectedIndex = 1 Then
            Me.ToolStripButton1.Enabled = True
            Me.ToolStripButton2.Enabled = True
            Me.ToolStripButton5.Enabled = True
            Me.ToolStripButton6.Enabled = True
        Else
            Me.ToolStripButton1.Enabled = False
            Me.ToolStripButton2.Enabled = False
            Me.ToolStripButton5.Enabled = False
            Me.ToolStripButton6.Enabled = False
        End If

    End Sub
#End Region

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Generar consentimiento
        Dim Consentimiento As New frmGenerarConsentimiento

        ' The child window shares this form's MDI parent, so it opens inside the same main window.
        Consentimiento.MdiParent = Me.MdiParent
        ' complementos.Nombre is shared by all windows and other patient windows write it too, so
        ' it is reset to this patient before the consent window opens.
        complementos.Nombre = Me.Text

        Consentimiento.Show()

    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' Generara informe de la evolución completa.
        Dim Informe As New frmInforme
        Informe.MdiParent = Me.MdiParent
        complementos.Nombre = Me.Text
        Informe.NombreForm = "Informe de " & Me.Text ' El titulo que le pongamos.
        Informe.Planti = "\Plantillas\informe.rtf" ' Plantilla que utilizar
        ' The report receives the history as it stands in the box, including edits not yet saved.
        Informe.Evolucion = Me.txtHistoria.Text ' Pasar el contenido de las evoluciones.
        Informe.Show()


    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' Generara una receta.
        Dim Receta As New frmInforme
        Receta.MdiParent = Me.MdiParent
        complementos.Nombre = Me.Text
        Receta.NombreForm = "Receta de " & complementos.Nombre ' El titulo que le pongamos.
        Receta.Planti = "\Plantillas\receta.rtf" ' Plantilla que utilizar
        ' Unlike the report, a prescription starts from a fixed opening text instead of the
        ' history.
        Receta.Evolucion = "DP:// " ' Texto inicial.
        Receta.Show()

    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' Generara la solicitud de estudios complementarios.
        Dim Solicitar As New frmInforme
        Solicitar.MdiParent = Me.MdiParent
        complementos.Nombre = Me.Text
        Solicitar.NombreForm = "Solicitud de estudios complementarios para " & complementos.Nombre ' El titulo que le pongamos.
        Solicitar.Planti = "\Plantillas\solicitar.rtf" ' Plantilla que utilizar
        Solicitar.Evolucion = "Solicito " ' Texto inicial.
        Solicitar.Show()
    End Sub

#Region "Menu Documentos"


    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        ' RECETAS PREDEFINIDAS

        Dim documentos As New frmSeleccionador

        ' The three selector buttons differ only in title, Donde folder and Plantilla text; each
        ' is given this patient's name.
        documentos.MdiParent = Me.MdiParent
        documentos.Text = "Recetas predefinidas para " & Me.Text
        documentos.Donde = "\Recetas"
        documentos.NombrePaciente = Me.Text
        documentos.Plantilla = " recetas predefinidas"
        documentos.Show()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        ' ESTUDIOS COMPLEMENTARIOS

        Dim documentos As New frmSeleccionador

        documentos.MdiParent = Me.MdiParent
        documentos.Text = "Estudios complementarios para " & Me.Text
        documentos.Donde = "\Pruebas"
        documentos.NombrePaciente = Me.Text
        documentos.Plantilla = " estudios complementarios predefinidos"
        documentos.Show()

    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        ' DOCUMENTOS

        Dim documentos As New frmSeleccionador

        documentos.MdiParent = Me.MdiParent
        documentos.Text = "Documentos para " & Me.Text
        documentos.Donde = "\Documentos"
        documentos.NombrePaciente = Me.Text
        documentos.Plantilla = " documentos"
        documentos.Show()

    End Sub
#End Region

    ' Eventos sin iniciar
    Private Sub txtCompañia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCompañia.SelectedIndexChanged

    End Sub
#Region "Menu Notas"
    ' Notas
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Borramos la nota
        txtNotas.Text = ""
        ' The notes file is deleted at once, without saving the rest of the form; Timer1_Tick then
        ' restores the original icon on its next tick.
        System.IO.File.Delete(Application.StartupPath + "\Pacientes\" + Me.Text + ".not")
        Form1.Estadisticas()

    End Sub
#End Region
    ' CAMBIOS DE COLOR EN LE PACIENTE
    Private Sub txtNombre_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombre.Enter
        ' Yellow marks the field that has focus, and each Leave handler sets it back to white.
        txtNombre.BackColor = System.Drawing.Color.Yellow
    End Sub
    Private Sub txtNombre_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombre.Leave
        txtNombre.BackColor = System.Drawing.Color.White
    End Sub
    Private Sub txtDireccion_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDireccion.Enter
        txtDireccion.BackColor = System.Drawing.Color.Yellow
    End Sub
    Private Sub txtDireccion_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDireccion.Leave
        txtDireccion.BackColor = System.Drawing.Color.White
    End Sub
    Private Sub txtPoblacion_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPoblacion.Enter
        txtPoblacion.BackColor = System.Drawing.Color.Yellow
    End Sub
    Private Sub txtPoblacion_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPoblacion.Leave
        txtPoblacion.BackColor = System.Drawing.Color.White
    End Sub
    Private Sub txtTelefono_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTelefono.Enter
        txtTelefono.BackColor = System.Drawing.Color.Yellow
    End Sub
    Private Sub txtTelefono_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTelefono.Leave
        txtTelefono.BackColor = System.Drawing.Color.White
    End Sub
    Private Sub txtCompañia_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompañia.Enter
        txtCompañia.BackColor = System.Drawing.Color.Yellow
    End Sub
    Private Sub txtCompañia_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompañia.Leave
        txtCompañia.BackColor = System.Drawing.Color.White
    End Sub
    Private Sub txtFecha_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Enter
        txtFecha.BackColor = System.Drawing.Color.Yellow
    End Sub
    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave
        txtFecha.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Herramienta para animar el icono de notas.
        If System.IO.File.Exists(Application.StartupPath + "\Pacientes\" + Me.Text + ".not") Then
            ' Starting from 0, the ticks give 1 (alert icon), then 2 (reset to 0, original icon),
            ' then 1 again, so each icon shows for one timer interval.
            parity += 1
            If parity = 1 Then
                Me.Icon = IconoAlerta
            Else
                If parity = 2 Then
                    parity = 0
                    Me.Icon = Icono
                End If
            End If
        Else
            ' Without a notes file the original icon is set on every tick, and parity keeps its
            ' last value until notes appear again.
            Me.Icon = Icono
        End If
    End Sub

    Private Sub frmPaciente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Atajos de teclado
        If e.KeyChar.GetHashCode = 393222 And Me.ToolStripButton6.Enabled = True Then 'Ctrl + F
            txtHistoria.Text = txtHistoria.Text & vbCrLf & Format(Now.ToString, "long date") & vbCrLf
            txtHistoria.SelectionStart = txtHistoria.TextLength
            txtHistoria.ScrollToCaret()

        ElseIf e.KeyChar.GetHashCode = 196611 Then 'Ctrl+C

            ' Each shortcut branch repeats the body of the matching toolbar handler, so a change
            ' to one must be copied to the other.
            Dim Consentimiento As New frmGenerarConsentimiento

            Consentimiento.MdiParent = Me.MdiParent
            complementos.Nombre = Me.Text

            Consentimiento.Show()

        ElseIf e.KeyChar.GetHashCode = 917518 Then 'Ctrl + N
            e.Handled = True
            Dim Informe As New frmInforme
            Informe.MdiParent = Me.MdiParent
            complementos.Nombre = Me.Text
            Informe.NombreForm = "Informe de " & Me.Text ' El titulo que le pongamos.
            Informe.Planti = "\Plantillas\informe.rtf" ' Plantilla que utilizar
            Informe.Evolucion = Me.txtHistoria.Text ' Pasar el contenido de las evoluciones.
            Informe.Show()

        ElseIf e.KeyChar.GetHashCode = 1179666 Then 'Ctrl + R

            Dim Receta As New frmInforme
            Receta.MdiParent = Me.MdiParent
            complementos.Nombre = Me.Text
            Receta.NombreForm = "Receta de " & complementos.Nombre ' El titulo que le pongamos.
            Receta.Planti = "\Plantillas\receta.rtf" ' Plantilla que utilizar
            Receta.Evolucion = "DP:// " ' Texto inicial.
            Receta.Show()

        ElseIf e.KeyChar.GetHashCode = 327685 Then 'Ctrl + E

            Dim Solicitar As New frmInforme
            Solicitar.MdiParent = Me.MdiParent
            complementos.Nombre = Me.Text
            Solicitar.NombreForm = "Solicitud de estudios complementarios para " & complementos.Nombre ' El titulo que le pongamos.
            Solicitar.Planti = "\Plantillas\solicitar.rtf" ' Plantilla que utilizar
            Solicitar.Evolucion = "Solicito " ' Texto inicial.
            Solicitar.Show()

        ElseIf e.KeyChar.GetHashCode = 458759 Then 'CTRL+G
            ' Saves without closing the window.
            GuardaTodo()

        ElseIf e.KeyChar.GetHashCode = 1245203 Then 'Ctrl + S
            ' Saving first and then clearing Cerrar makes the following Close skip the saving
            ' option in FormClosing, so no prompt follows the save just made.
            GuardaTodo()
            Cerrar = False
            ' Guardar y salir
            Me.Close()

        End If

    End Sub
#End Region

End Class
