Public Class esporta_CLE_new

End Class
