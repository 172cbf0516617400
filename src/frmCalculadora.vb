''' <summary>
''' Four-function calculator that evaluates each step as soon as the next operator is pressed. Digit
''' buttons build the number on the display. Each operator button first applies the pending
''' operation to Acumulado using the displayed value, then stores itself as the new pending
''' operation. Nuevo tells the next digit to replace the display instead of appending to it. Borrar
''' resets all three fields.
''' </summary>
Public Class frmCalculadora
    Dim Acumulado As Double
    ' Operacion pendiente: "+", "−", "×", "÷" o "" si no hay ninguna
    Dim Operacion As String = ""
    ' Verdadero cuando la siguiente cifra empieza un numero nuevo
    Dim Nuevo As Boolean = True

    ''' <summary>
    ''' Shared handler for the digits and the point, with sender.Text taken as the character to add.
    ''' The point is "." so that Val in Operacion_Click parses it in any culture.
    ''' </summary>
    Private Sub Cifra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, ButtonComa.Click
        If Nuevo Then
            txtPantalla.Text = "0"
            Nuevo = False
        End If
        If sender.Text = "." Then
            ' Only one point per number is allowed, so a second press does nothing.
            If txtPantalla.Text.Contains(".") = False Then txtPantalla.Text &= "."
        ElseIf txtPantalla.Text = "0" Then
            ' Replaces the lone zero, so pressing 0 then 7 shows 7 and not 07.
            txtPantalla.Text = sender.Text
        Else
            txtPantalla.Text &= sender.Text
        End If
    End Sub

    ''' <summary>
    ''' Evaluation runs left to right with no precedence. With 2 + 3 ×, pressing + with no pending
    ''' operation sets Acumulado to 2 through Case Else. Pressing × then applies +, giving 5, and ×
    ''' becomes the pending operation.
    ''' </summary>
    Private Sub Operacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSumar.Click, ButtonRestar.Click, ButtonMultiplicar.Click, ButtonDividir.Click, ButtonIgual.Click
        'Primero se hace la operacion pendiente con el numero de la pantalla
        Dim Valor As Double = Val(txtPantalla.Text)
        Nuevo = True
        Select Case Operacion
            Case "+"
                Acumulado = Acumulado + Valor
            Case "−"
                Acumulado = Acumulado - Valor
            Case "×"
                Acumulado = Acumulado * Valor
            Case "÷"
                ' Division by zero leaves Acumulado unchanged, drops the pending operation and
                ' shows the message in its place.
                If Valor = 0 Then
                    txtPantalla.Text = "Error: división por cero"
                    Operacion = ""
                    Exit Sub
                End If
                Acumulado = Acumulado / Valor
            Case Else
                Acumulado = Valor
        End Select
        ' The invariant culture keeps "." as the decimal separator, so Val can read the result
        ' back from the display.
        txtPantalla.Text = Acumulado.ToString(Globalization.CultureInfo.InvariantCulture)
        ' Equals clears the pending operation, so the next operator takes the displayed result as
        ' its starting value through Case Else.
        If sender Is ButtonIgual Then Operacion = "" Else Operacion = sender.Text
    End Sub

    Private Sub ButtonBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBorrar.Click
        Acumulado = 0
        Operacion = ""
        Nuevo = True
        txtPantalla.Text = "0"
    End Sub
End Class
