Public Class Indice

End Class
