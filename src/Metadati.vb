Imports System.Data.OleDb
Public Class Metadati
    ''' <summary>
    ''' The metadata of a CLE. Cle.apri_meta fills the fields it knows after Show; the seven that
    ''' meta_completa also requires are loaded here when the id arrives. Saving stores an empty text
    ''' as " " and an empty number as 0, which meta_completa reads as missing.
    ''' </summary>
    Private stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False"

    ''' <summary>
    ''' Runs on every change of TXBid_meta, including typing in it. An ID that matches no row leaves
    ''' the seven boxes as they were.
    ''' </summary>
    Private Sub TXBid_meta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_meta.TextChanged
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand("SELECT formato_dati, distributore_dato_nome, distributore_dato_telefono, distributore_dato_email, distributore_dato_sito, url_accesso_dato, funzione_accesso_dato FROM Metadati WHERE id_metadato = ?", conn)
        cm.Parameters.AddWithValue("?", TXBid_meta.Text)
        Try
            conn.Open()
            Dim dr As OleDbDataReader = cm.ExecuteReader
            If dr.Read Then
                ' ToString turns a DBNull column into an empty string, so a missing value clears
                ' its box instead of throwing.
                TXBformato.Text = dr(0).ToString
                TXBdis.Text = dr(1).ToString
                TXBtel_dis.Text = dr(2).ToString
                TXBmail_dis.Text = dr(3).ToString
                TXBsito_dis.Text = dr(4).ToString
                TXBurl.Text = dr(5).ToString
                TXBfunz.Text = dr(6).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Function testo(ByVal box As Control) As String
        ' Trim is used only for the test. A blank or all-space entry such as "   " becomes " ",
        ' and any other text is stored unchanged, surrounding spaces included.
        Return If(Trim(box.Text) = "", " ", box.Text)
    End Function

    Private Sub BTTsalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTsalva.Click
        Dim conn As New OleDbConnection(stringaConn)
        ' This only updates an existing row. Indice inserts the row with just id_metadato, and an
        ' ID that matches nothing updates nothing, without an error.
        Dim cm As New OleDbCommand("UPDATE Metadati SET resp_metadato_nome = ?, resp_metadato_email = ?, resp_metadato_sito = ?, data_metadato = ?, proprieta_dato_nome = ?, proprieta_dato_email = ?, proprieta_dato_sito = ?, data_dato = ?, desc_dato = ?, contatto_dato_nome = ?, contatto_dato_email = ?, contatto_dato_sito = ?, scala = ?, estensione_ovest = ?, estensione_est = ?, estensione_sud = ?, estensione_nord = ?, formato_dati = ?, distributore_dato_nome = ?, distributore_dato_telefono = ?, distributore_dato_email = ?, distributore_dato_sito = ?, url_accesso_dato = ?, funzione_accesso_dato = ?, precisione = ?, genealogia = ? WHERE id_metadato = ?", conn)
        ' Parameters are bound by position, so each AddWithValue must stay in the order of the ?
        ' marks, with the ID last for the WHERE.
        With cm.Parameters
            .AddWithValue("?", testo(TXBres))
            .AddWithValue("?", testo(TXBmail_res))
            .AddWithValue("?", testo(TXBsito_res))
            ' Only the date part is stored, with the time at midnight.
            .AddWithValue("?", DTPdata_m.Value.Date)
            .AddWithValue("?", testo(TXBpro))
            .AddWithValue("?", testo(TXBmail_pro))
            .AddWithValue("?", testo(TXBsito_pro))
            .AddWithValue("?", DTPdata_d.Value.Date)
            .AddWithValue("?", testo(TXBdescr))
            .AddWithValue("?", testo(TXBpun))
            .AddWithValue("?", testo(TXBmail_pun))
            .AddWithValue("?", testo(TXBsito_pun))
            ' Val reads the leading number and ignores the rest: "25000 abc" gives 25000, and an
            ' empty text gives 0. CInt then rounds halves to even, so 2.5 becomes 2.
            .AddWithValue("?", CInt(Val(CMBscala.Text)))
            ' Val accepts only a dot as decimal separator, so "12,5" gives 12. The extents and
            ' precisione are passed as Double.
            .AddWithValue("?", Val(TXBovest.Text))
            .AddWithValue("?", Val(TXBest.Text))
            .AddWithValue("?", Val(TXBsud.Text))
            .AddWithValue("?", Val(TXBnord.Text))
            .AddWithValue("?", testo(TXBformato))
            .AddWithValue("?", testo(TXBdis))
            .AddWithValue("?", testo(TXBtel_dis))
            .AddWithValue("?", testo(TXBmail_dis))
            .AddWithValue("?", testo(TXBsito_dis))
            .AddWithValue("?", testo(TXBurl))
            .AddWithValue("?", testo(TXBfunz))
            .AddWithValue("?", Val(TXBprec.Text))
            .AddWithValue("?", testo(TXBgen))
            .AddWithValue("?", TXBid_meta.Text)
        End With
        Try
            conn.Open()
            cm.ExecuteNonQuery()
            ' The success message appears even when no row matched, because the affected-row count
            ' is ignored.
            MessageBox.Show("I dati modificati sono stati salvati correttamente.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub BTTannulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTannulla.Click
        Me.Close()
    End Sub
    ''' <summary>Cle hid itself when it opened this window.</summary>
    Private Sub Metadati_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Cle.Show()
    End Sub
End Class
