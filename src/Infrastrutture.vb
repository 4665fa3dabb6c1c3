Imports System.Data.OleDb

''' <summary>
''' Elenco delle schede AC della CLE corrente (Cle.TXBid_CLE): Aggiungi apre una scheda vuota,
''' Modifica apre la scheda della riga scelta.
''' </summary>
Public Class Infrastrutture
    ''' <summary>
    ''' Public, and overwritten by both compila and apri_AC, so it only holds the text of the last
    ''' query built.
    ''' </summary>
    Public sSQL1 As String

    ''' <summary>
    ''' L'elenco si ricarica all'apertura e al ritorno da una scheda. Load c'è perché Mono senza
    ''' window manager non solleva Activated.
    ''' </summary>
    Private Sub Infrastrutture_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Load
        compila()
    End Sub

    Private Sub compila()
        ' The Jet database file sits next to the executable. The connection is opened and closed
        ' within this call.
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False"
        sSQL1 = "SELECT ID_AC,ID_infra,località,data_ac,test FROM scheda_AC WHERE ID_AC LIKE ? ORDER BY ID_AC"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbDataAdapter(sSQL1, conn)
        ' The trailing % makes LIKE match every ID_AC that begins with the current CLE ID. For
        ' example, a CLE ID of 123 matches 1231 and 123AC2 but not 0123. An empty CLE ID leaves
        ' only %, which matches every row.
        cm.SelectCommand.Parameters.AddWithValue("?", Cle.TXBid_CLE.Text & "%")
        Dim ds As New DataSet("infra")
        Try
            conn.Open()
            cm.Fill(ds, "ac")
            ' The grid builds its columns from the SELECT, so the indexes below follow ID_AC,
            ' ID_infra, località, data_ac, test.
            DTGinfra.DataSource = ds
            DTGinfra.DataMember = "ac"
            DTGinfra.ClearSelection()
            ' ID_AC is hidden but is still read at column 0 by the cell-click handler.
            DTGinfra.Columns(0).Visible = False
            DTGinfra.Columns(1).HeaderText = "Identificativo"
            DTGinfra.Columns(2).HeaderText = "Località"
            DTGinfra.Columns(3).HeaderText = "Data"
            DTGinfra.Columns(4).HeaderText = "Completa"
            ' The Integer row count reaches Text through implicit conversion to a string.
            TXBrich.Text = ds.Tables("ac").Rows.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        ' The choice is reset on every reload, even after a failed query, so Modifica stays off
        ' until a row is clicked again.
        TXBcodice_AC.Text = ""
        BTTmodifica.Enabled = False
    End Sub

    Private Sub DTGinfra_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DTGinfra.CellClick
        ' Clicking a column header gives RowIndex -1, which is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 is the hidden ID_AC, so the sheet is identified by its code rather than by the
        ' visible Identificativo.
        TXBcodice_AC.Text = DTGinfra.Item(0, e.RowIndex).FormattedValue
        BTTmodifica.Enabled = True
    End Sub

    Private Sub TSBaggiungi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSBaggiungi.Click
        ' Nothing is copied into the new sheet here.
        Dim scheda As New scheda_AC
        scheda.Show()
        ' The list closes as soon as the sheet is shown.
        Me.Close()
    End Sub

    Private Sub BTTmodifica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTTmodifica.Click
        apri_AC()
    End Sub

    ''' <summary>
    ''' Apre una nuova scheda_AC e la riempie dalla riga di scheda_AC scelta (colonne nell'ordine
    ''' dell'INSERT di compila). TXBid_ac pieno fa sì che il salvataggio aggiorni la riga.
    ''' </summary>
    Private Sub apri_AC()
        ' Show runs first, so the sheet's Load handler has finished before any field below is set.
        Dim scheda As New scheda_AC
        scheda.Show()
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False"
        sSQL1 = "SELECT data_ac,regione,cod_reg,provincia,cod_prov,comune,cod_com,località,cod_local,tipo_infra,ID_infra,strade_a,strade_b,strade_c,strade_d,strade_e,strade_f,largh_max,largh_min,lungh,lungh_vuo,pav_per,ost_disc,n_aggreg,n_manuf,el_ferrov,el_pont,el_tunn,el_pont_at,el_muri,pendenza,morf,ubic_sotto,ubic_sopra,zona_ms,inst_fran,inst_liq,inst_fag,inst_ced,inst_cav,frana_AC,frana_mon,frana_val,falda,acq_sup,pai,alluvio,ID_AC,test FROM scheda_AC WHERE ID_AC = ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cmd As New OleDbCommand(sSQL1, conn)
        ' TXBcodice_AC holds the ID_AC that the row click copied from the grid.
        cmd.Parameters.AddWithValue("?", TXBcodice_AC.Text)
        Dim DR As OleDbDataReader
        Try
            conn.Open()
            DR = cmd.ExecuteReader
            ' When no row matches, the sheet stays open but unfilled, and this list still closes.
            If DR.Read() Then
                scheda.DTPdata.Value = DR.GetDateTime(0)
                ' DropDown lets Text display a value that need not be among the items. Disabling
                ' the combo keeps the stored location from being changed.
                scheda.CMBregione.DropDownStyle = ComboBoxStyle.DropDown
                scheda.CMBregione.Enabled = False
                scheda.CMBregione.Text = DR.GetString(1)
                scheda.TXBistat1.Text = DR.GetString(2)
                scheda.CMBprovincia.DropDownStyle = ComboBoxStyle.DropDown
                scheda.CMBprovincia.Enabled = False
                scheda.CMBprovincia.Text = DR.GetString(3)
                scheda.TXBistat2.Text = DR.GetString(4)
                scheda.CMBcomune.DropDownStyle = ComboBoxStyle.DropDown
                scheda.CMBcomune.Enabled = False
                scheda.CMBcomune.Text = DR.GetString(5)
                scheda.TXBistat3.Text = DR.GetString(6)
                scheda.CMBlocalità.DropDownStyle = ComboBoxStyle.DropDown
                scheda.CMBlocalità.Text = DR.GetString(7)
                scheda.TXBistat4.Text = DR.GetString(8)
                scegli(DR.GetValue(9), scheda.RBTtipo_1, scheda.RBTtipo_2)
                scheda.TXBid_infra.Text = DR.GetString(10)
                scheda.CKBstrade1.Checked = DR.GetBoolean(11)
                scheda.CKBstrade2.Checked = DR.GetBoolean(12)
                scheda.CKBstrade3.Checked = DR.GetBoolean(13)
                scheda.CKBstrade4.Checked = DR.GetBoolean(14)
                scheda.CKBstrade5.Checked = DR.GetBoolean(15)
                scheda.CKBstrade6.Checked = DR.GetBoolean(16)
                ' These GetValue results reach Text through implicit conversion. A DBNull here, or
                ' in any GetString or GetBoolean column, throws. Filling then stops at that field,
                ' and the error message is shown.
                scheda.TXBlar_max.Text = DR.GetValue(17)
                scheda.TXBlar_min.Text = DR.GetValue(18)
                scheda.TXBlungh.Text = DR.GetValue(19)
                scheda.TXBlungh_2.Text = DR.GetValue(20)
                scegli(DR.GetValue(21), scheda.RBTpav_1, scheda.RBTpav_2, scheda.RBTpav_3, scheda.RBTpav_4)
                scegli(DR.GetValue(22), scheda.RBTostacoli_1, scheda.RBTostacoli_2, scheda.RBTostacoli_3, scheda.RBTostacoli_4)
                scheda.TXBn_aggreg.Text = DR.GetValue(23)
                scheda.TXBn_manuf.Text = DR.GetValue(24)
                scheda.TXBelem_1.Text = DR.GetValue(25)
                scheda.TXBelem_2.Text = DR.GetValue(26)
                scheda.TXBelem_3.Text = DR.GetValue(27)
                scheda.TXBelem_4.Text = DR.GetValue(28)
                scheda.TXBelem_5.Text = DR.GetValue(29)
                scheda.TXBpendenza.Text = DR.GetValue(30)
                scegli(DR.GetValue(31), scheda.RBTmorf_1, scheda.RBTmorf_2, scheda.RBTmorf_3)
                scheda.CKBubi_1.Checked = DR.GetBoolean(32)
                scheda.CKBubi_2.Checked = DR.GetBoolean(33)
                ' La zona va prima dei tipi di instabilità: le zone 1 e 2 li spengono e li puliscono.
                scegli(DR.GetValue(34), scheda.RBTzona_1, scheda.RBTzona_2, scheda.RBTzona_3)
                scheda.CKBinst_1.Checked = DR.GetBoolean(35)
                scheda.CKBinst_2.Checked = DR.GetBoolean(36)
                scheda.CKBinst_3.Checked = DR.GetBoolean(37)
                scheda.CKBinst_4.Checked = DR.GetBoolean(38)
                scheda.CKBinst_5.Checked = DR.GetBoolean(39)
                scheda.CKBlocal_1.Checked = DR.GetBoolean(40)
                scheda.CKBlocal_2.Checked = DR.GetBoolean(41)
                scheda.CKBlocal_3.Checked = DR.GetBoolean(42)
                scegli(DR.GetValue(43), scheda.RBTfalda_1, scheda.RBTfalda_2, scheda.RBTfalda_3)
                scegli(DR.GetValue(44), scheda.RBTacque_1, scheda.RBTacque_2, scheda.RBTacque_3)
                ' Of all the scegli calls, only the alluvio one below shifts its stored value: 2 +
                ' (-1) = 1 and 2 + 0 = 2.
                scegli(DR.GetValue(45), scheda.RBTr_1, scheda.RBTr_2, scheda.RBTr_3, scheda.RBTr_4)
                ' alluvio: -1 sì, 0 no.
                scegli(2 + DR.GetValue(46), scheda.RBTalluvio_sì, scheda.RBTalluvio_no)
                scheda.TXBid_ac.Text = DR.GetString(47)
                ' TXBcheck receives the test column, which is the Completa flag shown in the list.
                scheda.TXBcheck.Text = DR.GetString(48)
            End If
            DR.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        ' The list closes whether the row was found, missing or the query failed.
        Me.Close()
    End Sub


End Class
