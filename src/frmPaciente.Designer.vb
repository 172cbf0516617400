<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaciente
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPaciente))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Antares = New System.Windows.Forms.PictureBox()
        Me.Previasa = New System.Windows.Forms.PictureBox()
        Me.Aegon = New System.Windows.Forms.PictureBox()
        Me.Sanitas = New System.Windows.Forms.PictureBox()
        Me.Privado = New System.Windows.Forms.PictureBox()
        Me.Vacio = New System.Windows.Forms.PictureBox()
        Me.Mafre = New System.Windows.Forms.PictureBox()
        Me.Caser = New System.Windows.Forms.PictureBox()
        Me.Asisa = New System.Windows.Forms.PictureBox()
        Me.Adeslas = New System.Windows.Forms.PictureBox()
        Me.Logo = New System.Windows.Forms.PictureBox()
        Me.txtCompañia = New System.Windows.Forms.ComboBox()
        Me.Edad = New System.Windows.Forms.Label()
        Me.txtPoblacion = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFecha = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTelefono = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDireccion = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtHistoria = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtNotas = New System.Windows.Forms.TextBox()
        Me.Barra = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.Logotipo = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Antares, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Previasa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aegon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sanitas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Privado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vacio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mafre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Caser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Asisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adeslas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Barra.SuspendLayout()
        CType(Me.Logotipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Location = New System.Drawing.Point(0, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(539, 340)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Antares)
        Me.TabPage1.Controls.Add(Me.Previasa)
        Me.TabPage1.Controls.Add(Me.Aegon)
        Me.TabPage1.Controls.Add(Me.Sanitas)
        Me.TabPage1.Controls.Add(Me.Privado)
        Me.TabPage1.Controls.Add(Me.Vacio)
        Me.TabPage1.Controls.Add(Me.Mafre)
        Me.TabPage1.Controls.Add(Me.Caser)
        Me.TabPage1.Controls.Add(Me.Asisa)
        Me.TabPage1.Controls.Add(Me.Adeslas)
        Me.TabPage1.Controls.Add(Me.Logo)
        Me.TabPage1.Controls.Add(Me.txtCompañia)
        Me.TabPage1.Controls.Add(Me.Edad)
        Me.TabPage1.Controls.Add(Me.txtPoblacion)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtFecha)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtTelefono)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtDireccion)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtNombre)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(531, 314)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Datos"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Antares
        '
        Me.Antares.Image = CType(resources.GetObject("Antares.Image"), System.Drawing.Image)
        Me.Antares.Location = New System.Drawing.Point(526, 229)
        Me.Antares.Name = "Antares"
        Me.Antares.Size = New System.Drawing.Size(116, 79)
        Me.Antares.TabIndex = 25
        Me.Antares.TabStop = False
        Me.Antares.Visible = False
        '
        'Previasa
        '
        Me.Previasa.Image = CType(resources.GetObject("Previasa.Image"), System.Drawing.Image)
        Me.Previasa.Location = New System.Drawing.Point(526, 206)
        Me.Previasa.Name = "Previasa"
        Me.Previasa.Size = New System.Drawing.Size(116, 79)
        Me.Previasa.TabIndex = 24
        Me.Previasa.TabStop = False
        Me.Previasa.Visible = False
        '
        'Aegon
        '
        Me.Aegon.Image = CType(resources.GetObject("Aegon.Image"), System.Drawing.Image)
        Me.Aegon.Location = New System.Drawing.Point(526, 193)
        Me.Aegon.Name = "Aegon"
        Me.Aegon.Size = New System.Drawing.Size(116, 79)
        Me.Aegon.TabIndex = 23
        Me.Aegon.TabStop = False
        Me.Aegon.Visible = False
        '
        'Sanitas
        '
        Me.Sanitas.Image = CType(resources.GetObject("Sanitas.Image"), System.Drawing.Image)
        Me.Sanitas.Location = New System.Drawing.Point(526, 174)
        Me.Sanitas.Name = "Sanitas"
        Me.Sanitas.Size = New System.Drawing.Size(116, 79)
        Me.Sanitas.TabIndex = 22
        Me.Sanitas.TabStop = False
        Me.Sanitas.Visible = False
        '
        'Privado
        '
        Me.Privado.Image = CType(resources.GetObject("Privado.Image"), System.Drawing.Image)
        Me.Privado.Location = New System.Drawing.Point(526, 158)
        Me.Privado.Name = "Privado"
        Me.Privado.Size = New System.Drawing.Size(116, 79)
        Me.Privado.TabIndex = 21
        Me.Privado.TabStop = False
        Me.Privado.Visible = False
        '
        'Vacio
        '
        Me.Vacio.Location = New System.Drawing.Point(526, 143)
        Me.Vacio.Name = "Vacio"
        Me.Vacio.Size = New System.Drawing.Size(116, 79)
        Me.Vacio.TabIndex = 20
        Me.Vacio.TabStop = False
        Me.Vacio.Visible = False
        '
        'Mafre
        '
        Me.Mafre.Image = CType(resources.GetObject("Mafre.Image"), System.Drawing.Image)
        Me.Mafre.Location = New System.Drawing.Point(526, 108)
        Me.Mafre.Name = "Mafre"
        Me.Mafre.Size = New System.Drawing.Size(116, 79)
        Me.Mafre.TabIndex = 19
        Me.Mafre.TabStop = False
        Me.Mafre.Visible = False
        '
        'Caser
        '
        Me.Caser.Image = CType(resources.GetObject("Caser.Image"), System.Drawing.Image)
        Me.Caser.Location = New System.Drawing.Point(526, 73)
        Me.Caser.Name = "Caser"
        Me.Caser.Size = New System.Drawing.Size(116, 79)
        Me.Caser.TabIndex = 18
        Me.Caser.TabStop = False
        Me.Caser.Visible = False
        '
        'Asisa
        '
        Me.Asisa.Image = CType(resources.GetObject("Asisa.Image"), System.Drawing.Image)
        Me.Asisa.Location = New System.Drawing.Point(560, 58)
        Me.Asisa.Name = "Asisa"
        Me.Asisa.Size = New System.Drawing.Size(116, 79)
        Me.Asisa.TabIndex = 17
        Me.Asisa.TabStop = False
        Me.Asisa.Visible = False
        '
        'Adeslas
        '
        Me.Adeslas.Image = CType(resources.GetObject("Adeslas.Image"), System.Drawing.Image)
        Me.Adeslas.Location = New System.Drawing.Point(560, 3)
        Me.Adeslas.Name = "Adeslas"
        Me.Adeslas.Size = New System.Drawing.Size(116, 79)
        Me.Adeslas.TabIndex = 16
        Me.Adeslas.TabStop = False
        Me.Adeslas.Visible = False
        '
        'Logo
        '
        Me.Logo.InitialImage = CType(resources.GetObject("Logo.InitialImage"), System.Drawing.Image)
        Me.Logo.Location = New System.Drawing.Point(150, 215)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(123, 79)
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Logo.TabIndex = 15
        Me.Logo.TabStop = False
        '
        'txtCompañia
        '
        Me.txtCompañia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompañia.FormattingEnabled = True
        Me.txtCompañia.Location = New System.Drawing.Point(134, 181)
        Me.txtCompañia.Name = "txtCompañia"
        Me.txtCompañia.Size = New System.Drawing.Size(159, 28)
        Me.txtCompañia.Sorted = True
        Me.txtCompañia.TabIndex = 5
        '
        'Edad
        '
        Me.Edad.AutoSize = True
        Me.Edad.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Edad.Location = New System.Drawing.Point(324, 238)
        Me.Edad.Name = "Edad"
        Me.Edad.Size = New System.Drawing.Size(50, 24)
        Me.Edad.TabIndex = 13
        Me.Edad.Text = "????"
        '
        'txtPoblacion
        '
        Me.txtPoblacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPoblacion.FormattingEnabled = True
        Me.txtPoblacion.Location = New System.Drawing.Point(29, 124)
        Me.txtPoblacion.Name = "txtPoblacion"
        Me.txtPoblacion.Size = New System.Drawing.Size(425, 28)
        Me.txtPoblacion.Sorted = True
        Me.txtPoblacion.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(313, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Fecha de nacimiento"
        '
        'txtFecha
        '
        Me.txtFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Location = New System.Drawing.Point(316, 183)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(138, 26)
        Me.txtFecha.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(131, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Compañía"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Teléfono"
        '
        'txtTelefono
        '
        Me.txtTelefono.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.Location = New System.Drawing.Point(30, 183)
        Me.txtTelefono.Multiline = True
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(88, 46)
        Me.txtTelefono.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Población"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Dirección"
        '
        'txtDireccion
        '
        Me.txtDireccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccion.Location = New System.Drawing.Point(29, 74)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(424, 26)
        Me.txtDireccion.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nombre"
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.SystemColors.Window
        Me.txtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(29, 25)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.ReadOnly = True
        Me.txtNombre.Size = New System.Drawing.Size(425, 26)
        Me.txtNombre.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtHistoria)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(531, 314)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Historia"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtHistoria
        '
        Me.txtHistoria.AcceptsTab = True
        Me.txtHistoria.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHistoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHistoria.Location = New System.Drawing.Point(3, 3)
        Me.txtHistoria.Multiline = True
        Me.txtHistoria.Name = "txtHistoria"
        Me.txtHistoria.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHistoria.Size = New System.Drawing.Size(521, 308)
        Me.txtHistoria.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.txtNotas)
        Me.TabPage3.ForeColor = System.Drawing.Color.Red
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(531, 314)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Notas"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(411, 277)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Borrar nota"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtNotas
        '
        Me.txtNotas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNotas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotas.Location = New System.Drawing.Point(0, 0)
        Me.txtNotas.Multiline = True
        Me.txtNotas.Name = "txtNotas"
        Me.txtNotas.Size = New System.Drawing.Size(531, 314)
        Me.txtNotas.TabIndex = 0
        '
        'Barra
        '
        Me.Barra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Barra.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator4, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripButton13})
        Me.Barra.Location = New System.Drawing.Point(0, 0)
        Me.Barra.Name = "Barra"
        Me.Barra.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Barra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Barra.Size = New System.Drawing.Size(533, 25)
        Me.Barra.TabIndex = 1
        Me.Barra.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Aumentar fuente"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Disminuir fuente"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "(Ctrl + G) Guarda los cambios realizados" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ctrl + S) Guarda los" & _
            " cambios y cierra esta ficha"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Vuelve a abrir los ficheros del paciente. se perderán todos los cambios"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Insertar fecha"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "(Ctrl + F) Insertar nuevo episodio"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.ToolTipText = "(Ctrl + C) Generar consentimiento informado"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "(Ctrl + N) Generar Informe"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "(Ctrl + R) Generar Receta"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "(Ctrl + E) Solicitar Estudios complementarios"
        Me.ToolStripButton10.ToolTipText = "(Ctrl + E) Solicitar estudios complementarios"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "ToolStripButton11"
        Me.ToolStripButton11.ToolTipText = "Recetas predefinidas"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "ToolStripButton12"
        Me.ToolStripButton12.ToolTipText = "Estudios predefinidos"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "ToolStripButton13"
        Me.ToolStripButton13.ToolTipText = "Otros documentos"
        '
        'Logotipo
        '
        Me.Logotipo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Logotipo.Location = New System.Drawing.Point(138, 27)
        Me.Logotipo.Name = "Logotipo"
        Me.Logotipo.Size = New System.Drawing.Size(390, 29)
        Me.Logotipo.TabIndex = 2
        Me.Logotipo.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'frmPaciente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(533, 376)
        Me.Controls.Add(Me.Logotipo)
        Me.Controls.Add(Me.Barra)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(541, 410)
        Me.Name = "frmPaciente"
        Me.Text = "frmPaciente"
        Me.TransparencyKey = System.Drawing.Color.White
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Antares, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Previasa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aegon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sanitas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Privado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vacio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mafre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Caser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Asisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adeslas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Barra.ResumeLayout(False)
        Me.Barra.PerformLayout()
        CType(Me.Logotipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtHistoria As System.Windows.Forms.TextBox
    Friend WithEvents Barra As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFecha As System.Windows.Forms.TextBox
    Friend WithEvents txtNotas As System.Windows.Forms.TextBox
    Friend WithEvents txtPoblacion As System.Windows.Forms.ComboBox
    Friend WithEvents Edad As System.Windows.Forms.Label
    Friend WithEvents txtCompañia As System.Windows.Forms.ComboBox
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents Adeslas As System.Windows.Forms.PictureBox
    Friend WithEvents Asisa As System.Windows.Forms.PictureBox
    Friend WithEvents Caser As System.Windows.Forms.PictureBox
    Friend WithEvents Mafre As System.Windows.Forms.PictureBox
    Friend WithEvents Vacio As System.Windows.Forms.PictureBox
    Friend WithEvents Privado As System.Windows.Forms.PictureBox
    Friend WithEvents Aegon As System.Windows.Forms.PictureBox
    Friend WithEvents Sanitas As System.Windows.Forms.PictureBox
    Friend WithEvents Previasa As System.Windows.Forms.PictureBox
    Friend WithEvents Antares As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Logotipo As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
