' Whenever this form closes, through its button or any other way, it shows Aggregato again.
Partial Public Class scheda_AS
    Inherits System.Windows.Forms.Form

    Private Sub BTTchiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTTchiudi.Click
        Me.Close()
        Aggregato.Show()
    End Sub

    Private Sub scheda_AS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs on every close, including the Me.Close call in BTTchiudi_Click.
        Aggregato.Show()
    End Sub

End Class
