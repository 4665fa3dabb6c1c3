Partial Public Class Indice
    ''' <summary>
    ''' The buttons that open the lists of the CLE's five kinds of sheet. The header stays open.
    ''' </summary>
    Private Sub BTTes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTes.Click
        Edifici_strategici.Show()
    End Sub
    Private Sub BTTus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTus.Click
        Unità.Show()
    End Sub
    Private Sub BTTae_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTae.Click
        Aree_di_emergenza.Show()
    End Sub
    Private Sub BTTac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTac.Click
        Infrastrutture.Show()
    End Sub
    Private Sub BTTas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTas.Click
        Aggregato.Show()
    End Sub
End Class
