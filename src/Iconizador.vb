Partial Public Class Iconizador

End Class
