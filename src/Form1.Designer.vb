<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.LabelHora = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TiempoConsulta = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Esta = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TimerHora = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrabajarConPacientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuardarLosCambiosYSalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirSinGuardarLosCambiosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HerramientasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguracionDelProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonalizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CalendarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirInformesGuardadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstadisticasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecordaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuardarCopiaDeSeguridadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarBaseDeDatosDePacientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarCopiaDeLosInformesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecuperarCopiaDeSeguridadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramasExternosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguracionDeProgramasExternosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Externo1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Externo2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Externo3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentanasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CerrarTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDePritaVioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaDePritavioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColaboraConNosotrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelHora, Me.ToolStripStatusLabel1, Me.TiempoConsulta, Me.ToolStripStatusLabel2, Me.Esta})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 385)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(654, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'LabelHora
        '
        Me.LabelHora.Image = CType(resources.GetObject("LabelHora.Image"), System.Drawing.Image)
        Me.LabelHora.Name = "LabelHora"
        Me.LabelHora.Size = New System.Drawing.Size(51, 17)
        Me.LabelHora.Text = "00:00"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(112, 17)
        Me.ToolStripStatusLabel1.Text = "                                   "
        '
        'TiempoConsulta
        '
        Me.TiempoConsulta.Name = "TiempoConsulta"
        Me.TiempoConsulta.Size = New System.Drawing.Size(23, 17)
        Me.TiempoConsulta.Text = "0:0"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(58, 17)
        Me.ToolStripStatusLabel2.Text = "                 "
        '
        'Esta
        '
        Me.Esta.Name = "Esta"
        Me.Esta.Size = New System.Drawing.Size(19, 17)
        Me.Esta.Text = "---"
        '
        'TimerHora
        '
        Me.TimerHora.Enabled = True
        Me.TimerHora.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.HerramientasToolStripMenuItem, Me.ProgramasExternosToolStripMenuItem, Me.VentanasToolStripMenuItem, Me.AyudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(654, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrabajarConPacientesToolStripMenuItem, Me.ToolStripSeparator2, Me.GuardarLosCambiosYSalirToolStripMenuItem, Me.SalirToolStripMenuItem, Me.SalirSinGuardarLosCambiosToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ArchivoToolStripMenuItem.Text = "&Archivo"
        '
        'TrabajarConPacientesToolStripMenuItem
        '
        Me.TrabajarConPacientesToolStripMenuItem.Image = CType(resources.GetObject("TrabajarConPacientesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TrabajarConPacientesToolStripMenuItem.Name = "TrabajarConPacientesToolStripMenuItem"
        Me.TrabajarConPacientesToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.TrabajarConPacientesToolStripMenuItem.Text = "Trabajar con pacientes"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(216, 6)
        '
        'GuardarLosCambiosYSalirToolStripMenuItem
        '
        Me.GuardarLosCambiosYSalirToolStripMenuItem.Image = CType(resources.GetObject("GuardarLosCambiosYSalirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarLosCambiosYSalirToolStripMenuItem.Name = "GuardarLosCambiosYSalirToolStripMenuItem"
        Me.GuardarLosCambiosYSalirToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.GuardarLosCambiosYSalirToolStripMenuItem.Text = "Guardar los cambios y salir"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Image = CType(resources.GetObject("SalirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'SalirSinGuardarLosCambiosToolStripMenuItem
        '
        Me.SalirSinGuardarLosCambiosToolStripMenuItem.Image = CType(resources.GetObject("SalirSinGuardarLosCambiosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirSinGuardarLosCambiosToolStripMenuItem.Name = "SalirSinGuardarLosCambiosToolStripMenuItem"
        Me.SalirSinGuardarLosCambiosToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SalirSinGuardarLosCambiosToolStripMenuItem.Text = "Salir sin guardar los cambios"
        '
        'HerramientasToolStripMenuItem
        '
        Me.HerramientasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfiguracionDelProgramaToolStripMenuItem, Me.ToolStripMenuItem1, Me.CalendarioToolStripMenuItem, Me.AbrirInformesGuardadosToolStripMenuItem, Me.EstadisticasToolStripMenuItem, Me.RecordaToolStripMenuItem, Me.ToolStripMenuItem2, Me.GuardarCopiaDeSeguridadToolStripMenuItem, Me.RecuperarCopiaDeSeguridadToolStripMenuItem})
        Me.HerramientasToolStripMenuItem.Name = "HerramientasToolStripMenuItem"
        Me.HerramientasToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.HerramientasToolStripMenuItem.Text = "&Herramientas"
        '
        'ConfiguracionDelProgramaToolStripMenuItem
        '
        Me.ConfiguracionDelProgramaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PersonalizarToolStripMenuItem, Me.EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1, Me.EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem})
        Me.ConfiguracionDelProgramaToolStripMenuItem.Image = CType(resources.GetObject("ConfiguracionDelProgramaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConfiguracionDelProgramaToolStripMenuItem.Name = "ConfiguracionDelProgramaToolStripMenuItem"
        Me.ConfiguracionDelProgramaToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ConfiguracionDelProgramaToolStripMenuItem.Text = "Configuracion del programa"
        '
        'PersonalizarToolStripMenuItem
        '
        Me.PersonalizarToolStripMenuItem.Image = CType(resources.GetObject("PersonalizarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PersonalizarToolStripMenuItem.Name = "PersonalizarToolStripMenuItem"
        Me.PersonalizarToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.PersonalizarToolStripMenuItem.Text = "Personalizar"
        '
        'EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1
        '
        Me.EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1.Image = CType(resources.GetObject("EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1.Name = "EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1"
        Me.EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1.Size = New System.Drawing.Size(302, 22)
        Me.EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1.Text = "Editor de lista de ciudades predeterminadas"
        '
        'EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem
        '
        Me.EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem.Image = CType(resources.GetObject("EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem.Name = "EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem"
        Me.EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem.Text = "Editor de lista de compañias predeterminadas"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(225, 6)
        '
        'CalendarioToolStripMenuItem
        '
        Me.CalendarioToolStripMenuItem.Image = CType(resources.GetObject("CalendarioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CalendarioToolStripMenuItem.Name = "CalendarioToolStripMenuItem"
        Me.CalendarioToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.CalendarioToolStripMenuItem.Text = "Calendario"
        '
        'AbrirInformesGuardadosToolStripMenuItem
        '
        Me.AbrirInformesGuardadosToolStripMenuItem.Image = CType(resources.GetObject("AbrirInformesGuardadosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AbrirInformesGuardadosToolStripMenuItem.Name = "AbrirInformesGuardadosToolStripMenuItem"
        Me.AbrirInformesGuardadosToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.AbrirInformesGuardadosToolStripMenuItem.Text = "Abrir informes guardados"
        '
        'EstadisticasToolStripMenuItem
        '
        Me.EstadisticasToolStripMenuItem.Image = CType(resources.GetObject("EstadisticasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EstadisticasToolStripMenuItem.Name = "EstadisticasToolStripMenuItem"
        Me.EstadisticasToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.EstadisticasToolStripMenuItem.Text = "Estadisticas"
        '
        'RecordaToolStripMenuItem
        '
        Me.RecordaToolStripMenuItem.Image = CType(resources.GetObject("RecordaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RecordaToolStripMenuItem.Name = "RecordaToolStripMenuItem"
        Me.RecordaToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.RecordaToolStripMenuItem.Text = "Recordatorio inicial"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(225, 6)
        '
        'GuardarCopiaDeSeguridadToolStripMenuItem
        '
        Me.GuardarCopiaDeSeguridadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem, Me.GuardarBaseDeDatosDePacientesToolStripMenuItem, Me.GuardarCopiaDeLosInformesToolStripMenuItem})
        Me.GuardarCopiaDeSeguridadToolStripMenuItem.Image = CType(resources.GetObject("GuardarCopiaDeSeguridadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarCopiaDeSeguridadToolStripMenuItem.Name = "GuardarCopiaDeSeguridadToolStripMenuItem"
        Me.GuardarCopiaDeSeguridadToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.GuardarCopiaDeSeguridadToolStripMenuItem.Text = "Guardar copia de seguridad"
        '
        'GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem
        '
        Me.GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem.Image = CType(resources.GetObject("GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem.Name = "GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem"
        Me.GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem.Text = "Guardar copia de seguridad de todos los datos"
        '
        'GuardarBaseDeDatosDePacientesToolStripMenuItem
        '
        Me.GuardarBaseDeDatosDePacientesToolStripMenuItem.Image = CType(resources.GetObject("GuardarBaseDeDatosDePacientesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarBaseDeDatosDePacientesToolStripMenuItem.Name = "GuardarBaseDeDatosDePacientesToolStripMenuItem"
        Me.GuardarBaseDeDatosDePacientesToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.GuardarBaseDeDatosDePacientesToolStripMenuItem.Text = "Guardar copia de la base de datos de pacientes"
        '
        'GuardarCopiaDeLosInformesToolStripMenuItem
        '
        Me.GuardarCopiaDeLosInformesToolStripMenuItem.Image = CType(resources.GetObject("GuardarCopiaDeLosInformesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuardarCopiaDeLosInformesToolStripMenuItem.Name = "GuardarCopiaDeLosInformesToolStripMenuItem"
        Me.GuardarCopiaDeLosInformesToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.GuardarCopiaDeLosInformesToolStripMenuItem.Text = "Guardar copia de los informes"
        '
        'RecuperarCopiaDeSeguridadToolStripMenuItem
        '
        Me.RecuperarCopiaDeSeguridadToolStripMenuItem.Image = CType(resources.GetObject("RecuperarCopiaDeSeguridadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RecuperarCopiaDeSeguridadToolStripMenuItem.Name = "RecuperarCopiaDeSeguridadToolStripMenuItem"
        Me.RecuperarCopiaDeSeguridadToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.RecuperarCopiaDeSeguridadToolStripMenuItem.Text = "&Recuperar copia de seguridad"
        '
        'ProgramasExternosToolStripMenuItem
        '
        Me.ProgramasExternosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfiguracionDeProgramasExternosToolStripMenuItem, Me.ToolStripMenuItem3, Me.Externo1, Me.Externo2, Me.Externo3})
        Me.ProgramasExternosToolStripMenuItem.Name = "ProgramasExternosToolStripMenuItem"
        Me.ProgramasExternosToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.ProgramasExternosToolStripMenuItem.Text = "&Programas externos"
        '
        'ConfiguracionDeProgramasExternosToolStripMenuItem
        '
        Me.ConfiguracionDeProgramasExternosToolStripMenuItem.Name = "ConfiguracionDeProgramasExternosToolStripMenuItem"
        Me.ConfiguracionDeProgramasExternosToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.ConfiguracionDeProgramasExternosToolStripMenuItem.Text = "Configuracion de programas externos"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(263, 6)
        '
        'Externo1
        '
        Me.Externo1.Name = "Externo1"
        Me.Externo1.Size = New System.Drawing.Size(266, 22)
        '
        'Externo2
        '
        Me.Externo2.Name = "Externo2"
        Me.Externo2.Size = New System.Drawing.Size(266, 22)
        '
        'Externo3
        '
        Me.Externo3.Name = "Externo3"
        Me.Externo3.Size = New System.Drawing.Size(266, 22)
        '
        'VentanasToolStripMenuItem
        '
        Me.VentanasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadaToolStripMenuItem, Me.VerticalToolStripMenuItem, Me.HorizontalToolStripMenuItem, Me.ToolStripSeparator1, Me.CerrarTodosToolStripMenuItem})
        Me.VentanasToolStripMenuItem.Name = "VentanasToolStripMenuItem"
        Me.VentanasToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.VentanasToolStripMenuItem.Text = "&Ventanas"
        '
        'CascadaToolStripMenuItem
        '
        Me.CascadaToolStripMenuItem.Name = "CascadaToolStripMenuItem"
        Me.CascadaToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.CascadaToolStripMenuItem.Text = "Cascada"
        '
        'VerticalToolStripMenuItem
        '
        Me.VerticalToolStripMenuItem.Name = "VerticalToolStripMenuItem"
        Me.VerticalToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.VerticalToolStripMenuItem.Text = "Vertical"
        '
        'HorizontalToolStripMenuItem
        '
        Me.HorizontalToolStripMenuItem.Name = "HorizontalToolStripMenuItem"
        Me.HorizontalToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.HorizontalToolStripMenuItem.Text = "Horizontal"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(143, 6)
        '
        'CerrarTodosToolStripMenuItem
        '
        Me.CerrarTodosToolStripMenuItem.Name = "CerrarTodosToolStripMenuItem"
        Me.CerrarTodosToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.CerrarTodosToolStripMenuItem.Text = "Cerrar todos"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercaDePritaVioToolStripMenuItem, Me.AyudaDePritavioToolStripMenuItem, Me.ColaboraConNosotrosToolStripMenuItem})
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.AyudaToolStripMenuItem.Text = "Ayuda"
        '
        'AcercaDePritaVioToolStripMenuItem
        '
        Me.AcercaDePritaVioToolStripMenuItem.Name = "AcercaDePritaVioToolStripMenuItem"
        Me.AcercaDePritaVioToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AcercaDePritaVioToolStripMenuItem.Text = "Acerca de PritaVio"
        '
        'AyudaDePritavioToolStripMenuItem
        '
        Me.AyudaDePritavioToolStripMenuItem.Name = "AyudaDePritavioToolStripMenuItem"
        Me.AyudaDePritavioToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AyudaDePritavioToolStripMenuItem.Text = "Ayuda de Pritavio"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton4})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(654, 39)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton3.Text = "Listado de pacientes"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton1.Text = "Calendario"
        Me.ToolStripButton1.ToolTipText = "Abrir Calendario"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Calculadora"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Estadisticas"
        '
        'ColaboraConNosotrosToolStripMenuItem
        '
        Me.ColaboraConNosotrosToolStripMenuItem.Image = CType(resources.GetObject("ColaboraConNosotrosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ColaboraConNosotrosToolStripMenuItem.Name = "ColaboraConNosotrosToolStripMenuItem"
        Me.ColaboraConNosotrosToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ColaboraConNosotrosToolStripMenuItem.Text = "Colabora con nosotros"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(654, 407)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PritaVio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents LabelHora As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimerHora As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HerramientasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VentanasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CerrarTodosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrabajarConPacientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalirSinGuardarLosCambiosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarLosCambiosYSalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CalendarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AbrirInformesGuardadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDePritaVioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaDePritavioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecordaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TiempoConsulta As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Esta As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GuardarCopiaDeSeguridadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarBaseDeDatosDePacientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GuardarCopiaDeLosInformesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarCopiaDeSeguridadDeTodosLosDatosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecuperarCopiaDeSeguridadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstadisticasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguracionDelProgramaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonalizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditorDeListaDeCiudadesPredeterminadasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditorDeListaDeCompañiasPredeterminadasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProgramasExternosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguracionDeProgramasExternosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Externo1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Externo2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Externo3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColaboraConNosotrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
