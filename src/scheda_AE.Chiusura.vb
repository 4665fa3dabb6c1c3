' Brings the Aree_di_emergenza form back into view whenever this form is closed.
Partial Public Class scheda_AE
    Inherits System.Windows.Forms.Form

    Private Sub BTTchiudi_Click(sender As System.Object, e As System.EventArgs) Handles BTTchiudi.Click
        Me.Close()
        My.Forms.Aree_di_emergenza.Show()
    End Sub

    Private Sub scheda_AE_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, including the button's Me.Close call and the window's close
        ' box.
        My.Forms.Aree_di_emergenza.Show()
    End Sub

End Class
