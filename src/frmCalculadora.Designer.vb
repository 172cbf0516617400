<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculadora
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
        Me.txtPantalla = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.ButtonDividir = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.ButtonMultiplicar = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonRestar = New System.Windows.Forms.Button
        Me.Button0 = New System.Windows.Forms.Button
        Me.ButtonComa = New System.Windows.Forms.Button
        Me.ButtonIgual = New System.Windows.Forms.Button
        Me.ButtonSumar = New System.Windows.Forms.Button
        Me.ButtonBorrar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtPantalla
        '
        Me.txtPantalla.Location = New System.Drawing.Point(12, 12)
        Me.txtPantalla.Size = New System.Drawing.Size(232, 29)
        Me.txtPantalla.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPantalla.ReadOnly = True
        Me.txtPantalla.Text = "0"
        Me.txtPantalla.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPantalla.Name = "txtPantalla"
        Me.txtPantalla.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(12, 50)
        Me.Button7.Size = New System.Drawing.Size(52, 42)
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 1
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(72, 50)
        Me.Button8.Size = New System.Drawing.Size(52, 42)
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 2
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(132, 50)
        Me.Button9.Size = New System.Drawing.Size(52, 42)
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Name = "Button9"
        Me.Button9.TabIndex = 3
        '
        'ButtonDividir
        '
        Me.ButtonDividir.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDividir.Location = New System.Drawing.Point(192, 50)
        Me.ButtonDividir.Size = New System.Drawing.Size(52, 42)
        Me.ButtonDividir.Text = "÷"
        Me.ButtonDividir.UseVisualStyleBackColor = True
        Me.ButtonDividir.Name = "ButtonDividir"
        Me.ButtonDividir.TabIndex = 4
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(12, 100)
        Me.Button4.Size = New System.Drawing.Size(52, 42)
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 5
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(72, 100)
        Me.Button5.Size = New System.Drawing.Size(52, 42)
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 6
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(132, 100)
        Me.Button6.Size = New System.Drawing.Size(52, 42)
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 7
        '
        'ButtonMultiplicar
        '
        Me.ButtonMultiplicar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMultiplicar.Location = New System.Drawing.Point(192, 100)
        Me.ButtonMultiplicar.Size = New System.Drawing.Size(52, 42)
        Me.ButtonMultiplicar.Text = "×"
        Me.ButtonMultiplicar.UseVisualStyleBackColor = True
        Me.ButtonMultiplicar.Name = "ButtonMultiplicar"
        Me.ButtonMultiplicar.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 150)
        Me.Button1.Size = New System.Drawing.Size(52, 42)
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 9
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(72, 150)
        Me.Button2.Size = New System.Drawing.Size(52, 42)
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(132, 150)
        Me.Button3.Size = New System.Drawing.Size(52, 42)
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 11
        '
        'ButtonRestar
        '
        Me.ButtonRestar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRestar.Location = New System.Drawing.Point(192, 150)
        Me.ButtonRestar.Size = New System.Drawing.Size(52, 42)
        Me.ButtonRestar.Text = "−"
        Me.ButtonRestar.UseVisualStyleBackColor = True
        Me.ButtonRestar.Name = "ButtonRestar"
        Me.ButtonRestar.TabIndex = 12
        '
        'Button0
        '
        Me.Button0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button0.Location = New System.Drawing.Point(12, 200)
        Me.Button0.Size = New System.Drawing.Size(52, 42)
        Me.Button0.Text = "0"
        Me.Button0.UseVisualStyleBackColor = True
        Me.Button0.Name = "Button0"
        Me.Button0.TabIndex = 13
        '
        'ButtonComa
        '
        Me.ButtonComa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonComa.Location = New System.Drawing.Point(72, 200)
        Me.ButtonComa.Size = New System.Drawing.Size(52, 42)
        Me.ButtonComa.Text = "."
        Me.ButtonComa.UseVisualStyleBackColor = True
        Me.ButtonComa.Name = "ButtonComa"
        Me.ButtonComa.TabIndex = 14
        '
        'ButtonIgual
        '
        Me.ButtonIgual.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIgual.Location = New System.Drawing.Point(132, 200)
        Me.ButtonIgual.Size = New System.Drawing.Size(52, 42)
        Me.ButtonIgual.Text = "="
        Me.ButtonIgual.UseVisualStyleBackColor = True
        Me.ButtonIgual.Name = "ButtonIgual"
        Me.ButtonIgual.TabIndex = 15
        '
        'ButtonSumar
        '
        Me.ButtonSumar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSumar.Location = New System.Drawing.Point(192, 200)
        Me.ButtonSumar.Size = New System.Drawing.Size(52, 42)
        Me.ButtonSumar.Text = "+"
        Me.ButtonSumar.UseVisualStyleBackColor = True
        Me.ButtonSumar.Name = "ButtonSumar"
        Me.ButtonSumar.TabIndex = 16
        '
        'ButtonBorrar
        '
        Me.ButtonBorrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBorrar.Location = New System.Drawing.Point(12, 250)
        Me.ButtonBorrar.Size = New System.Drawing.Size(232, 42)
        Me.ButtonBorrar.Text = "C"
        Me.ButtonBorrar.UseVisualStyleBackColor = True
        Me.ButtonBorrar.Name = "ButtonBorrar"
        Me.ButtonBorrar.TabIndex = 17
        '
        'frmCalculadora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 304)
        Me.Controls.Add(Me.ButtonBorrar)
        Me.Controls.Add(Me.ButtonSumar)
        Me.Controls.Add(Me.ButtonIgual)
        Me.Controls.Add(Me.ButtonComa)
        Me.Controls.Add(Me.Button0)
        Me.Controls.Add(Me.ButtonRestar)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonMultiplicar)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ButtonDividir)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.txtPantalla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalculadora"
        Me.Text = "Calculadora"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPantalla As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ButtonDividir As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ButtonMultiplicar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ButtonRestar As System.Windows.Forms.Button
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents ButtonComa As System.Windows.Forms.Button
    Friend WithEvents ButtonIgual As System.Windows.Forms.Button
    Friend WithEvents ButtonSumar As System.Windows.Forms.Button
    Friend WithEvents ButtonBorrar As System.Windows.Forms.Button
End Class
