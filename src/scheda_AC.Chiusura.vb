' Closing this form by any route shows Infrastrutture again; the button path closes first, then
' shows it.
Partial Public Class scheda_AC
    Inherits System.Windows.Forms.Form

    Private Sub BTTchiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTchiudi.Click
        Me.Close()
        Infrastrutture.Show()
    End Sub

    Private Sub scheda_AC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs for every close, including the title-bar close box, so Infrastrutture reappears
        ' however the user leaves.
        Infrastrutture.Show()
    End Sub

End Class
