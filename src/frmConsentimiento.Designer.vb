<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsentimiento
    Inherits frmInforme

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmConsentimiento
        '
        Me.Name = "frmConsentimiento"
        Me.Text = "frmConsentimiento"
        Me.ResumeLayout(False)

    End Sub
End Class
