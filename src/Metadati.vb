Public Class Metadati

End Class
