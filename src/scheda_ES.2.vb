Imports System

Partial Public Class scheda_ES
    Inherits System.Windows.Forms.Form

End Class
