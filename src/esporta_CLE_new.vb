Imports System.Data.OleDb
Public Class esporta_CLE_new
    ''' <summary>
    ''' Writes the CLE chosen in Cle to the file named in TXBfile: a copy of CLE_db.MDB from which the
    ''' other CLEs' rows are deleted, so Importa can read it back.
    ''' </summary>
    Private Sub esporta_CLE_new_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        TXBid_cle.Text = Cle.TXBid_CLE.Text
    End Sub

    Private Sub BTTsfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTsfoglia.Click
        SaveFileDialog1.FileName = "CLE_" & Cle.TXBid_CLE.Text & ".mdb"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TXBfile.Text = SaveFileDialog1.FileName
        End If
    End Sub

    Private Sub BTTesporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTesporta.Click
        Dim id As String = Cle.TXBid_CLE.Text
        If id = "-" Then
            MessageBox.Show("Selezionare una CLE", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & TXBfile.Text & ";Persist Security Info=False")
        Try
            System.IO.File.Copy(Application.StartupPath & "\CLE_db.MDB", TXBfile.Text, True)
            conn.Open()
            Dim cm As New OleDbCommand("DELETE FROM Indice WHERE ID_CLE <> ?", conn)
            cm.Parameters.AddWithValue("?", id)
            cm.ExecuteNonQuery()
            For Each t As String In New String() {"Metadati WHERE id_metadato", "scheda_ES WHERE ID_ES", "scheda_AC WHERE ID_AC", "scheda_US WHERE ID_US", "scheda_AE WHERE ID_AE", "scheda_AS WHERE ID_AS"}
                cm = New OleDbCommand("DELETE FROM " & t & " NOT LIKE ?", conn)
                cm.Parameters.AddWithValue("?", id & "%")
                cm.ExecuteNonQuery()
            Next
            MessageBox.Show("La CLE " & id & " è stata esportata in " & TXBfile.Text, "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub BTTchiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTchiudi.Click
        Me.Close()
    End Sub
End Class
