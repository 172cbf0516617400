<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExternos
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNombre1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtRuta1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNombre2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRuta2 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtNombre3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtRuta3 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Abrir = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Text = "Nombre del programa 1"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'txtNombre1
        '
        Me.txtNombre1.Location = New System.Drawing.Point(12, 28)
        Me.txtNombre1.Size = New System.Drawing.Size(150, 20)
        Me.txtNombre1.Name = "txtNombre1"
        Me.txtNombre1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(175, 12)
        Me.Label2.Text = "Ruta del programa 1"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'txtRuta1
        '
        Me.txtRuta1.Location = New System.Drawing.Point(175, 28)
        Me.txtRuta1.Size = New System.Drawing.Size(330, 20)
        Me.txtRuta1.Name = "txtRuta1"
        Me.txtRuta1.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(511, 26)
        Me.Button3.Size = New System.Drawing.Size(30, 23)
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 82)
        Me.Label3.Text = "Nombre del programa 2"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        '
        'txtNombre2
        '
        Me.txtNombre2.Location = New System.Drawing.Point(12, 98)
        Me.txtNombre2.Size = New System.Drawing.Size(150, 20)
        Me.txtNombre2.Name = "txtNombre2"
        Me.txtNombre2.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(175, 82)
        Me.Label4.Text = "Ruta del programa 2"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        '
        'txtRuta2
        '
        Me.txtRuta2.Location = New System.Drawing.Point(175, 98)
        Me.txtRuta2.Size = New System.Drawing.Size(330, 20)
        Me.txtRuta2.Name = "txtRuta2"
        Me.txtRuta2.TabIndex = 8
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(511, 96)
        Me.Button4.Size = New System.Drawing.Size(30, 23)
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 152)
        Me.Label5.Text = "Nombre del programa 3"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        '
        'txtNombre3
        '
        Me.txtNombre3.Location = New System.Drawing.Point(12, 168)
        Me.txtNombre3.Size = New System.Drawing.Size(150, 20)
        Me.txtNombre3.Name = "txtNombre3"
        Me.txtNombre3.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(175, 152)
        Me.Label6.Text = "Ruta del programa 3"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        '
        'txtRuta3
        '
        Me.txtRuta3.Location = New System.Drawing.Point(175, 168)
        Me.txtRuta3.Size = New System.Drawing.Size(330, 20)
        Me.txtRuta3.Name = "txtRuta3"
        Me.txtRuta3.TabIndex = 13
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(511, 166)
        Me.Button5.Size = New System.Drawing.Size(30, 23)
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 14
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 222)
        Me.Button1.Size = New System.Drawing.Size(122, 33)
        Me.Button1.Text = "&Guardar"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 15
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(150, 222)
        Me.Button2.Size = New System.Drawing.Size(122, 33)
        Me.Button2.Text = "&Salir sin guardar"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 16
        '
        'Abrir
        '
        Me.Abrir.Filter = "Programas|*.exe|Todos los archivos|*.*"
        '
        'frmExternos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 267)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.txtRuta3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtNombre3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtRuta2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtNombre2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtRuta1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNombre1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmExternos"
        Me.Text = "Configuracion de programas externos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRuta1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNombre2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtRuta2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNombre3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtRuta3 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Abrir As System.Windows.Forms.OpenFileDialog
End Class
