''' <summary>
''' The class body declares no fields, methods or state.
''' </summary>
Public Class frmColabora

End Class
