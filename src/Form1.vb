Imports System.IO
''' <summary>
''' MDI container for every tool, each opened as a child window. All data folders sit under
''' Application.StartupPath.
''' </summary>
Public Class Form1
    Dim Directorio As String
    Dim Visual As frmCopia
    
    ''' <summary>
    ''' Runs every 1000 ms, the TimerHora interval. Form1_Load sets HoraInicial at its top, before
    ''' the splash dialog's modal loop can dispatch a tick.
    ''' </summary>
    Private Sub TimerHora_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerHora.Tick
        Dim Hora, Minutos, Segundos, Dias As Integer


        'calculamos tiempo en la ejecucion de la ventana
        Dias = Int((System.DateTime.Now - HoraInicial).TotalDays)
        ' Whole hours since HoraInicial, brought into 0–23 by the loop, which matches Mod 24.
        ' Example: 50 h 7 min 30 s elapsed gives Dias 2, Hora 50 → 2, Minutos 3007 → 7 and
        ' Segundos 180450 → 30.
        Hora = Int((System.DateTime.Now - HoraInicial).TotalHours)
        While Hora > 23
            Hora = Hora - 24
        End While
        Minutos = Int((System.DateTime.Now - HoraInicial).TotalMinutes)
        While Minutos > 59
            Minutos = Minutos - 60
        End While
        Segundos = Int((System.DateTime.Now - HoraInicial).TotalSeconds)
        While Segundos > 59
            Segundos = Segundos - 60
        End While


        'Sacamos los resultados
        LabelHora.Text = Format(System.DateTime.Now, "short time") + "    " + Format(System.DateTime.Now, "long date")
        TiempoConsulta.Text = "Consulta iniciada hace " + Dias.ToString + " dias, " + Hora.ToString + " horas, " + Minutos.ToString + " minutos y " + Segundos.ToString + " segundos"

    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        ' Application.Exit raises FormClosing on the open forms, so Guardamos must be set before
        ' it for the closing code to see the choice.
        Guardamos = "preguntar" 'Por defecto vamos a preguntar si quiere guardar o no ciertas tablas
        Application.Exit()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim pan As Form
        Dim f As frmAbrir
        For Each pan In MdiChildren
            ' Toggle by caption: an open child whose Text matches exactly is closed instead of a
            ' second one being opened. If the form's title differs from this string, every click
            ' opens another copy. TrabajarConPacientesToolStripMenuItem_Click does the same.
            If pan.Text = "Listado de pacientes" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmAbrir
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub CascadaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadaToolStripMenuItem.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub VerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerticalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub HorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorizontalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub CerrarTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CerrarTodosToolStripMenuItem.Click
        Dim child As Form

        ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
        ' iteration.
        For Each child In MdiChildren
            child.Close()
        Next
    End Sub

    Private Sub TrabajarConPacientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrabajarConPacientesToolStripMenuItem.Click
        Dim pan As Form
        Dim f As frmAbrir
        For Each pan In MdiChildren
            If pan.Text = "Listado de pacientes" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmAbrir
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Tenedor As System.IO.StreamReader


        'Activamos el reloj
        HoraInicial = Now
        ProgramasExternos()

        'Comprobamos si existe la carpeta de pacientes.
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Pacientes") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Pacientes")
        End If

        ' ACTUALIZAMOS LAS ESTADISTICAS TAMBIEN DE PASO
        Estadisticas()

        'Comprobamos si existe la carpeta del sistema
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Sistema") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Sistema")
        End If

        'Comprobamos si existe la carpeta de informes.
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Informes") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Informes")
        End If

        'Comprobamos si existe la carpeta de documentos.
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Documentos") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Documentos")
        End If

        'Comprobamos si existe la carpeta de pruebas.
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Pruebas") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Pruebas")
        End If

        'Comprobamos si existe la carpeta de plantillas.
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Plantillas") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Plantillas")
        End If

        'Comprobamos si existe la carpeta de consentimientos.
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Consentimientos") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Consentimientos")
        End If

        'Comprobamos si existe la carpeta de recetas.
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Recetas") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Recetas")
        End If

        'Comprobamos si existe la carpeta de recordatorios.
        'Si no la creamos
        If System.IO.Directory.Exists(Application.StartupPath + "\Recordatorios") = False Then
            'No existe, hay que crearla
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Recordatorios")
        End If


        'Cargamos la ventana intermedia
        Dim Dialog1 As New SplashScreen1
        ' Load waits here until the splash closes. The folders already exist by then, and the user
        ' data is read afterwards.
        Dialog1.ShowDialog()


        'Preparamos para preguntar si se quiere o no guardar los cambios al cerrar
        Guardamos = "preguntar"

        'Cargamos los datos del usuario si existen, en las variables globales
        Medico = ""
        Colegiado = ""
        Consulta = ""
        Especialidad = ""
        ' Without usuario.dat the program treats this as its first run.
        If System.IO.File.Exists(Application.StartupPath + "\Sistema\usuario.dat") Then
            'Existe
            Tenedor = New System.IO.StreamReader(Application.StartupPath + "\Sistema\usuario.dat")
            ' usuario.dat is read as six lines in this fixed order, and whatever writes it must
            ' keep that order. Lines missing at the end leave Nothing, not "".
            Medico = Tenedor.ReadLine()
            Colegiado = Tenedor.ReadLine()
            Direccion = Tenedor.ReadLine()
            Consulta = Tenedor.ReadLine()
            Telefono = Tenedor.ReadLine()
            Especialidad = Tenedor.ReadLine()
            Tenedor.Close()
        Else
            'No existe
            Medico = ""
            Colegiado = ""
            Direccion = ""
            Consulta = ""
            Telefono = ""
            Especialidad = ""

            Dim f As frmColabora
            f = New frmColabora
            f.MdiParent = Me
            f.Show()
            ' Only OK leads on. No window with that caption is open yet, so Personalizar's toggle
            ' opens it.
            If MessageBox.Show("Es la primera vez que inicia PritaVio, ¿Quiere personalizar los datos de usuario?", "Personalizar PritaVio", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
                Personalizar()
            End If
        End If

    End Sub

    Private Sub SalirSinGuardarLosCambiosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirSinGuardarLosCambiosToolStripMenuItem.Click
        Dim Respuesta As DialogResult
        Respuesta = MessageBox.Show("¿Quiere cerrar el programa y descartar todos los cambios no guardados?", "Confirmar descartar cambios", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        ' Closing the box with Esc or the X also returns Cancel. vbCancel and DialogResult.Cancel
        ' share the value 2.
        If Respuesta = vbCancel Then
            Exit Sub
        End If
        ' As with the other exit items, "no guardar" must be in place before Application.Exit.
        Guardamos = "no guardar"
        Application.Exit()
    End Sub

    Private Sub GuardarLosCambiosYSalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarLosCambiosYSalirToolStripMenuItem.Click
        Guardamos = "guardar"
        Application.Exit()
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim pan As Form
        Dim f As frmCalendario
        
        For Each pan In MdiChildren
            If pan.Text = "Calendario" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmCalendario
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub CalendarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendarioToolStripMenuItem.Click
        Dim pan As Form
        Dim f As frmCalendario

        For Each pan In MdiChildren
            If pan.Text = "Calendario" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmCalendario
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub Personalizar()
        'Miramos si no existe
        Dim pan As Form
        Dim f As frmPersonalizar

        For Each pan In MdiChildren
            If pan.Text = "Personalizar Datos" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmPersonalizar
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        'Miramos si no existe
        Dim pan As Form
        Dim f As frmCalculadora

        For Each pan In MdiChildren
            If pan.Text = "Calculadora" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmCalculadora
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub AcercaDePritaVioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDePritaVioToolStripMenuItem.Click
        'Miramos si no existe
        Dim pan As Form
        Dim f As frmAcercade

        For Each pan In MdiChildren
            If pan.Text = "Acerca de PritaVio" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmAcercade
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub AbrirInformesGuardadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirInformesGuardadosToolStripMenuItem.Click
        'Miramos si no existe
        Dim pan As Form
        Dim f As frmInformesGuardados

        For Each pan In MdiChildren
            If pan.Text = "Informes Guardados" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmInformesGuardados
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub AyudaDePritavioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AyudaDePritavioToolStripMenuItem.Click
        ' The help page opens in the program associated with .htm files. Without the file the
        ' click does nothing.
        If System.IO.File.Exists(Application.StartupPath & "\Ayuda.htm") Then
            Try
                Process.Start(Application.StartupPath + "\Ayuda.htm")
            Catch ex As System.ComponentModel.Win32Exception
                ' Mono no abre un documento con su programa asociado: se lo pasamos a xdg-open
                Process.Start("xdg-open", """" & IO.Path.Combine(Application.StartupPath, "Ayuda.htm") & """")
            End Try
        End If
    End Sub

    Private Sub HerramientasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HerramientasToolStripMenuItem.Click

    End Sub

    Private Sub RecordaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordaToolStripMenuItem.Click
        Dim pan As Form
        Dim f As frmRecordar

        For Each pan In MdiChildren
            If pan.Text = "Mensaje inicial" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmRecordar
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' Counts top-level files in Pacientes, with ".dat" as patients and ".not" as notes. EndsWith
    ''' is case-sensitive, so ".DAT" is not counted. Pacientes must exist or GetFiles throws;
    ''' Form1_Load creates it before the first call.
    ''' </summary>
    Sub Estadisticas()
        Dim Lugar As String = Application.StartupPath + "\Pacientes"
        Dim Lista As String()
        Dim Item As String
        Dim pac As Integer
        Dim [not] As Integer
        Lista = Directory.GetFiles(Lugar)
        For Each Item In Lista
            If Item.EndsWith(".dat") Then
                pac = pac + 1
            ElseIf Item.EndsWith(".not") Then
                [not] = [not] + 1
            End If
        Next
        ' NumeroPacientes gates the statistics window, and notes do not count toward it.
        NumeroPacientes = pac
        Esta.Text = pac.ToString + " pacientes. " + [not].ToString + " notas"
    End Sub

    Private Sub GuardarBaseDeDatosDePacientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarBaseDeDatosDePacientesToolStripMenuItem.Click
        'Pedimos el directorio destino
        If FolderBrowser.ShowDialog = vbCancel Then
            Exit Sub
        End If

        Directorio = FolderBrowser.SelectedPath

        'Mostramos la ventana
        Visual = New frmCopia
        Visual.Show()

        'Hacemos la copia
        Copiar("\Pacientes", "Borrando copia de seguridad de pacientes previa", "Guardando copia de seguridad de pacientes")

        'Cerramos ventana
        Visual.Label1.Text = "Exito al guardar"
        ' Lets the success message paint, then Pausa keeps the window up briefly before it closes.
        Application.DoEvents()
        Pausa(1)
        Visual.Close()
    End Sub

    Sub Pausa(ByVal a As Integer)
        'Ventana para la copia
        Dim ticksTotal As Long = Now.Ticks
        ' The counter advances by one per pass instead of rereading the clock. So Pausa(a) runs a
        ' * 100000 DoEvents passes, however long each pass takes.
        Dim ticksFinal As Long = ticksTotal + (a * 100000)
        While ticksTotal < ticksFinal
            Application.DoEvents()
            ticksTotal += 1
        End While
    End Sub

    Private Sub GuardarCopiaDeLosInformesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarCopiaDeLosInformesToolStripMenuItem.Click
        'Pedimos el directorio destino
        If FolderBrowser.ShowDialog = vbCancel Then
            Exit Sub
        End If

        Directorio = FolderBrowser.SelectedPath

        'Mostramos ventana
        Visual = New frmCopia
        Visual.Show()


        'Hacemos la copia
        Copiar("\Informes", "Borrando copia de seguridad de informes previos", "Guardando copia de seguridad de informes")

        'Cerramos ventana
        Visual.Label1.Text = "Exito al guardar"
        Application.DoEvents()
        Pausa(1)
        Visual.Close()
    End Sub

    Private Sub GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem.Click
        'Pedimos el directorio destino
        If FolderBrowser.ShowDialog = vbCancel Then
            Exit Sub
        End If

        Directorio = FolderBrowser.SelectedPath

        'Mostramos ventana
        Visual = New frmCopia
        Visual.Show()


        'Hacemos las copias de seguridad
        Copiar("\Pacientes", "Borrando copia de seguridad de pacientes previa", "Guardando copia de seguridad de pacientes")
        ' Folders are copied one after another. If one throws, the ones before it are already
        ' replaced and the rest are untouched. Plantillas, Consentimientos and Recordatorios are
        ' not among them.
        Copiar("\Informes", "Borrando copia de seguridad de informes previos", "Guardando copia de seguridad de informes")
        Copiar("\Documentos", "Borrando copia de seguridad de documentos", "Guardando copia de seguridad de documentos")
        Copiar("\Pruebas", "Borrando copia de seguridad de pruebas", "Guardando copia de seguridad de pruebas predefinidas")
        Copiar("\Recetas", "Borrando copia de seguridad de recetas", "Guardando copia de seguridad de recetas predefinidas")
        Copiar("\Sistema", "Borrando copia de seguridad de los datos de usuario", "Guardando copia de seguridad de los datos de usuario")

        'Cerramos ventana
        Visual.Label1.Text = "Exito al guardar"
        Application.DoEvents()
        Pausa(1)
        Visual.Close()
    End Sub

    ''' <summary>
    ''' Replaces the backup of one data folder. The caller must set Directorio and Visual, and Lugar
    ''' must start with a backslash. The source folder must exist or GetFiles throws; Form1_Load
    ''' creates every folder passed here.
    ''' </summary>
    Private Sub Copiar(ByVal Lugar As String, ByVal Mensaje1 As String, ByVal Mensaje2 As String)
        'Copio toda la carpeta indicada
        Dim Lista As String()
        Dim Item As String
        Dim Origen As String = Application.StartupPath + Lugar

        Dim Destino As String = Directorio + "\Backup Pritavio" + Lugar
        ' Also creates "Backup Pritavio" when needed, and does nothing if the folder is already
        ' there.
        System.IO.Directory.CreateDirectory(Destino)

        'Borramos los archivos previos
        Visual.Label1.Text = Mensaje1
        ' DoEvents lets the label repaint before the file work holds the UI thread.
        Application.DoEvents()
        ' Only top-level files are removed and copied, and subfolders on either side are left
        ' alone. File.Copy does not overwrite, so this deletion must come first or an existing
        ' name makes the copy throw.
        Lista = Directory.GetFiles(Destino)
        For Each Item In Lista
            System.IO.File.Delete(Item)
        Next


        'Hacemos la copia
        Visual.Label1.Text = Mensaje2
        Application.DoEvents()
        Lista = Directory.GetFiles(Application.StartupPath + Lugar)
        For Each Item In Lista
            ' Substring drops the source folder and its backslash, leaving the file name. Example:
            ' Origen "C:\App\Pacientes" (16 chars) and Item "C:\App\Pacientes\x.dat" give
            ' "x.dat", copied to Directorio + "\Backup Pritavio\Pacientes\x.dat".
            System.IO.File.Copy(Item, Destino + "\" + Item.Substring(Origen.Length + 1))
        Next
    End Sub

    Private Sub RecuperarCopiaDeSeguridadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecuperarCopiaDeSeguridadToolStripMenuItem.Click
        Dim pan As Form
        Dim f As frmRecuperar

        For Each pan In MdiChildren
            If pan.Text = "Recuperar copia de seguridad" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmRecuperar
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' Counts are refreshed first so the zero check sees the current files. With no patients the
    ''' click does nothing, even when an Estadisticas window is already open. ToolStripButton4_Click
    ''' does the same, so keep both in step.
    ''' </summary>
    Private Sub EstadisticasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstadisticasToolStripMenuItem.Click
        'ACTUALIZAMOS LAS ESTADISTICAS
        Estadisticas()


        'Si NO existe ningun paciente o nota no tiene sentido ver estadisticas
        If NumeroPacientes = 0 Then Exit Sub

        'Miramos si no existe
        Dim pan As Form
        Dim f As frmEstadisticas

        For Each pan In MdiChildren
            If pan.Text = "Estadisticas" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmEstadisticas
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub PersonalizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonalizarToolStripMenuItem.Click
        Personalizar()
    End Sub

    Private Sub EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1.Click
        Dim pan As Form
        Dim f As frmEditorListas

        For Each pan In MdiChildren
            If pan.Text = "Editor de lista de ciudades predeterminadas" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmEditorListas
        ' Both list editors share frmEditorListas and differ only by this caption and Ruta. This
        ' caption is what the check above matches on later clicks.
        f.Text = "Editor de lista de ciudades predeterminadas"
        f.Ruta = Application.StartupPath + "\Sistema\local.dat"
        f.MdiParent = Me
        f.Show()
    End Sub


    Private Sub EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem.Click
        Dim pan As Form
        Dim f As frmEditorListas

        For Each pan In MdiChildren
            If pan.Text = "Editor de lista de compañias predeterminadas" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmEditorListas
        f.Text = "Editor de lista de compañias predeterminadas"
        f.Ruta = Application.StartupPath + "\Sistema\compa.dat"
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub ConfiguracionDeProgramasExternosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiguracionDeProgramasExternosToolStripMenuItem.Click
        Dim pan As Form
        Dim f As frmExternos

        For Each pan In MdiChildren
            If pan.Text = "Configuracion de programas externos" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmExternos
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' externo.dat holds three name/path pairs on alternating lines: name 1, path 1, name 2 and so
    ''' on. Items are hidden and both arrays cleared first, so a missing file or an empty pair shows
    ''' nothing. NombresExternos and RutasExternos need at least three elements.
    ''' </summary>
    Private Sub ProgramasExternos()

        'CARGAMOS LO POSIBLE PROGRAMAS QUE HAY DEFINIDOS
        'Primero los hacemos todos invisibles
        Externo1.Visible = False
        Externo2.Visible = False
        Externo3.Visible = False
        'Ponemos todo con valores de inicio
        Dim I As Integer
        For I = 0 To 2

            NombresExternos(I) = ""
            RutasExternos(I) = ""

        Next
        'Comprobamos si existe el fichero
        If File.Exists(Application.StartupPath + "\Sistema\externo.dat") = False Then
            'No existe, nos vamos con las manos vacias
            Exit Sub
        End If

        'Existe, así que lo cargamos
        Dim Tenedor As System.IO.StreamReader
        Tenedor = New System.IO.StreamReader(Application.StartupPath + "\Sistema\externo.dat")

        For I = 0 To 2
            NombresExternos(I) = Tenedor.ReadLine()
            RutasExternos(I) = Tenedor.ReadLine()
        Next

        Tenedor.Close()
        Tenedor.Dispose()


        'Dejamos solo visibles los que hayan variables
        If NombresExternos(0) <> "" And RutasExternos(0) <> "" Then
            Externo1.Visible = True
            Externo1.Text = NombresExternos(0)
        End If


        If NombresExternos(1) <> "" And RutasExternos(1) <> "" Then
            Externo2.Visible = True
            Externo2.Text = NombresExternos(1)
        End If


        If NombresExternos(2) <> "" And RutasExternos(2) <> "" Then
            Externo3.Visible = True
            Externo3.Text = NombresExternos(2)
        End If
    End Sub

    Private Sub Externo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Externo1.Click
        ' Reachable only while Externo1 is visible, which needs a non-empty path. Process.Start
        ' also opens a document with its associated program.
        Process.Start(RutasExternos(0))
    End Sub

    Private Sub Externo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Externo2.Click
        Process.Start(RutasExternos(1))
    End Sub

    Private Sub Externo3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Externo3.Click
        Process.Start(RutasExternos(2))
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        'ACTUALIZAMOS LAS ESTADISTICAS
        Estadisticas()

        'Si NO existe ningun paciente o nota no tiene sentido ver estadisticas
        If NumeroPacientes = 0 Then Exit Sub

        'Miramos si no existe
        Dim pan As Form
        Dim f As frmEstadisticas

        For Each pan In MdiChildren
            If pan.Text = "Estadisticas" Then
                pan.Close()
                Exit Sub
            End If
        Next

        'Si llegamos hasta aqui es que no estaba abierto, asi que lo creamos
        f = New frmEstadisticas
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub ColaboraConNosotrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColaboraConNosotrosToolStripMenuItem.Click
        ' There is no caption check here, so each click opens another window.
        Dim f As frmColabora
        f = New frmColabora
        f.MdiParent = Me
        f.Show()

    End Sub
End Class
