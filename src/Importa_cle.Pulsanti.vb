Partial Public Class Importa_cle
    ''' <summary>
    ''' The import's buttons: Sfoglia puts the chosen file in TXBfile, Importa runs metadati on
    ''' TXBfile and the code in TXBcomune.
    ''' </summary>
    Private Sub BTTsfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTsfoglia.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TXBfile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub BTTimporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTimporta.Click
        metadati()
    End Sub
End Class
