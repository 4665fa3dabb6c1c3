' Closing this form, by its button or otherwise, shows Edifici_strategici again.
Partial Public Class scheda_ES
    Inherits Form

    Private Sub BTTchiudi_Click(sender As Object, e As EventArgs) Handles BTTchiudi.Click
        Me.Close()
        ' Close already raises FormClosing, which shows Edifici_strategici, so this path calls
        ' Show twice.
        Edifici_strategici.Show()
    End Sub

    Private Sub scheda_ES_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Edifici_strategici.Show()
    End Sub
End Class
