<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecuperar
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecuperar))
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CB1 = New System.Windows.Forms.CheckBox
        Me.CB2 = New System.Windows.Forms.CheckBox
        Me.CB3 = New System.Windows.Forms.CheckBox
        Me.CB4 = New System.Windows.Forms.CheckBox
        Me.CB5 = New System.Windows.Forms.CheckBox
        Me.CB6 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RB1 = New System.Windows.Forms.RadioButton
        Me.RB2 = New System.Windows.Forms.RadioButton
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(101, 223)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(268, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Seleccione la ubicacion de la carpeta Backup Pritavio"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CB6)
        Me.GroupBox1.Controls.Add(Me.CB5)
        Me.GroupBox1.Controls.Add(Me.CB4)
        Me.GroupBox1.Controls.Add(Me.CB3)
        Me.GroupBox1.Controls.Add(Me.CB2)
        Me.GroupBox1.Controls.Add(Me.CB1)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(185, 107)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Archivos a recuperar"
        '
        'CB1
        '
        Me.CB1.AutoSize = True
        Me.CB1.Location = New System.Drawing.Point(15, 29)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(73, 17)
        Me.CB1.TabIndex = 6
        Me.CB1.Text = "Pacientes"
        Me.CB1.UseVisualStyleBackColor = True
        '
        'CB2
        '
        Me.CB2.AutoSize = True
        Me.CB2.Location = New System.Drawing.Point(15, 52)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(66, 17)
        Me.CB2.TabIndex = 7
        Me.CB2.Text = "Informes"
        Me.CB2.UseVisualStyleBackColor = True
        '
        'CB3
        '
        Me.CB3.AutoSize = True
        Me.CB3.Location = New System.Drawing.Point(15, 75)
        Me.CB3.Name = "CB3"
        Me.CB3.Size = New System.Drawing.Size(86, 17)
        Me.CB3.TabIndex = 8
        Me.CB3.Text = "Documentos"
        Me.CB3.UseVisualStyleBackColor = True
        '
        'CB4
        '
        Me.CB4.AutoSize = True
        Me.CB4.Location = New System.Drawing.Point(102, 29)
        Me.CB4.Name = "CB4"
        Me.CB4.Size = New System.Drawing.Size(65, 17)
        Me.CB4.TabIndex = 9
        Me.CB4.Text = "Pruebas"
        Me.CB4.UseVisualStyleBackColor = True
        '
        'CB5
        '
        Me.CB5.AutoSize = True
        Me.CB5.Location = New System.Drawing.Point(102, 52)
        Me.CB5.Name = "CB5"
        Me.CB5.Size = New System.Drawing.Size(66, 17)
        Me.CB5.TabIndex = 10
        Me.CB5.Text = "Recetas"
        Me.CB5.UseVisualStyleBackColor = True
        '
        'CB6
        '
        Me.CB6.AutoSize = True
        Me.CB6.Location = New System.Drawing.Point(102, 75)
        Me.CB6.Name = "CB6"
        Me.CB6.Size = New System.Drawing.Size(63, 17)
        Me.CB6.TabIndex = 11
        Me.CB6.Text = "Sistema"
        Me.CB6.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RB2)
        Me.GroupBox2.Controls.Add(Me.RB1)
        Me.GroupBox2.Location = New System.Drawing.Point(229, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(207, 107)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "¿Si el fichero a recuperar ya existe?"
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Checked = True
        Me.RB1.Location = New System.Drawing.Point(15, 29)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(129, 17)
        Me.RB1.TabIndex = 0
        Me.RB1.TabStop = True
        Me.RB1.Text = "Conservar el existente"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Location = New System.Drawing.Point(15, 52)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(139, 17)
        Me.RB2.TabIndex = 1
        Me.RB2.Text = "Sustituir por el guardado"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'FolderBrowser
        '
        Me.FolderBrowser.ShowNewFolderButton = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(72, 150)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 56)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Recuperar copia de seguridad"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(262, 150)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(121, 56)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Salir"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmRecuperar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 264)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRecuperar"
        Me.ShowInTaskbar = False
        Me.Text = "Recuperar copia de seguridad"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
