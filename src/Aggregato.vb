Imports System.Data.OleDb

''' <summary>
''' The AS sheets of the current CLE (Cle.TXBid_CLE): a row click chooses one, Modifica opens it,
''' Aggiungi opens an empty sheet.
''' </summary>
Partial Public Class Aggregato
    Inherits System.Windows.Forms.Form

    Public sSQL1 As String

    ''' <summary>Reloads the list when it opens and every time it comes back to the front (Mono raises no Activated without a window manager).</summary>
    Private Sub Aggregato_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Load
        ' The handler runs on both Load and Activated, so on first opening it runs twice in a row.
        ' Clearing first stops the second pass from adding every row again.
        DTGaggregati.Rows.Clear()
        ' The single ? is filled with the CLE id plus %, so LIKE keeps every ID_AS whose text
        ' starts with that id, listed in ID_AS order; with the id "12" every ID_AS beginning "12"
        ' appears.
        sSQL1 = "SELECT data_as,località,ID_aggr,test,ID_AS FROM scheda_AS WHERE ID_AS LIKE ? ORDER BY ID_AS"
        ' A new Jet connection to CLE_db.MDB in the executable's folder is made for each reload
        ' and closed in Finally, so nothing stays open while the form waits.
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        Dim cmd As New OleDbCommand(sSQL1, conn)
        ' OleDb binds parameters by position, not by name, so "?" is only a label. The wildcard
        ' goes into the value rather than into the SQL text.
        cmd.Parameters.AddWithValue("?", Cle.TXBid_CLE.Text & "%")
        Try
            conn.Open()
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            While dr.Read
                ' Values are read by ordinal in SELECT order. The date is reformatted as
                ' dd/MM/yyyy, and test becomes "sì" only for the exact text "ok", otherwise "no".
                ' ID_AS goes last, into the column COLid refers to. GetString and GetDateTime
                ' throw on a null field, which jumps to the Catch and leaves only the rows read
                ' before it.
                DTGaggregati.Rows.Add(Format(dr.GetDateTime(0), "dd/MM/yyyy"), dr.GetString(1), dr.GetString(2), IIf(dr.GetString(3) = "ok", "sì", "no"), dr.GetString(4))
            End While
            dr.Close()
        Catch ex As Exception
            ' Any failure, from opening the file to a bad field, ends here, and the lines below
            ' still run on the partial list.
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
        ' No row starts highlighted, which matches the empty TXBcodice_AS and the disabled
        ' Modifica button set just after.
        DTGaggregati.ClearSelection()
        TXBrich.Text = DTGaggregati.Rows.Count
        ' Dropping the previous choice means Modifica works again only after a fresh row click, so
        ' apri_AS never uses an id from a list that has since been reloaded.
        TXBcodice_AS.Text = ""
        BTTmodifica.Enabled = False
    End Sub

    Private Sub DTGaggregati_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DTGaggregati.CellClick
        ' A click on the header row arrives with RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' COLid is the column the reload fills with ID_AS, so apri_AS later looks up exactly the
        ' clicked sheet.
        TXBcodice_AS.Text = DTGaggregati.Item(COLid.Index, e.RowIndex).Value
        BTTmodifica.Enabled = True
    End Sub

    Private Sub TSBaggiungi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSBaggiungi.Click
        ' The new sheet is shown before luogo_CLE fills its location boxes, so its Load has
        ' already run and cannot overwrite what is written next.
        Dim nuova As New scheda_AS
        nuova.Show()
        ' luogo_CLE gets the CLE id and the new sheet's combo and ISTAT-box pairs for region,
        ' province and comune, in that order.
        Elenchi.luogo_CLE(Cle.TXBid_CLE.Text, nuova.CMBregione, nuova.TXBistat1, nuova.CMBprovincia, nuova.TXBistat2, nuova.CMBcomune, nuova.TXBistat3)
        Me.Close()
    End Sub

    Private Sub BTTmodifica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTTmodifica.Click
        apri_AS()
    End Sub


    ''' <summary>
    ''' Opens a new scheda_AS filled from the row TXBcodice_AS; its TXBid_as is set, so its save
    ''' updates that row. Then this list closes (the sheet shows it again when it closes).
    ''' </summary>
    Private Sub apri_AS()
        ' Showing the sheet first runs its Load before any field is filled, so the values read
        ' below are the last ones written.
        Dim CeckAS As New scheda_AS
        CeckAS.Show()
        ' colonne_AS supplies the column list. Every ordinal used below, 0 to 58, assumes its
        ' order, so adding or moving a column there shifts every read after it.
        sSQL1 = "SELECT " & scheda_AS.colonne_AS & " FROM scheda_AS WHERE ID_AS = ?"
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        Dim cmd As New OleDbCommand(sSQL1, conn)
        cmd.Parameters.AddWithValue("@ID_AS", TXBcodice_AS.Text)
        Try
            conn.Open()
            Dim DR As OleDbDataReader = cmd.ExecuteReader
            ' With no matching row the sheet stays open and empty, and this list still closes.
            If DR.Read Then
                With CeckAS
                    .DTPdata.Value = DR.GetDateTime(0)
                    ' The location stays the stored one: the combos show it as text and are locked.
                    For Each cmb As ComboBox In New ComboBox() {.CMBregione, .CMBprovincia, .CMBcomune, .CMBlocalità}
                        ' DropDown style lets each combo show text that need not be among its
                        ' items, so the stored names display exactly as saved.
                        cmb.DropDownStyle = ComboBoxStyle.DropDown
                    Next
                    .CMBregione.Enabled = False
                    .CMBprovincia.Enabled = False
                    .CMBcomune.Enabled = False
                    .CMBregione.Text = DR.GetString(1)
                    .TXBistat1.Text = DR.GetString(2)
                    .CMBprovincia.Text = DR.GetString(3)
                    .TXBistat2.Text = DR.GetString(4)
                    .CMBcomune.Text = DR.GetString(5)
                    .TXBistat3.Text = DR.GetString(6)
                    .TXBistat1.ReadOnly = True
                    .TXBistat2.ReadOnly = True
                    .TXBistat3.ReadOnly = True
                    ' The locality list is loaded from the province and comune codes just written,
                    ' before the stored locality is put in its text, so that text can match an
                    ' item of the new list.
                    Elenchi.carica_località(.CMBlocalità, .TXBistat2.Text, .TXBistat3.Text)
                    .CMBlocalità.Text = DR.GetString(7)
                    .TXBistat4.Text = DR.GetString(8)
                    .TXBsezione.Text = DR.GetString(9)
                    ' Column 10 holds the whole aggregate id. It must have at least 12 characters
                    ' or Substring throws, which stops the fill here and leaves the later fields
                    ' empty.
                    .TXBid_aggreg.Text = DR.GetString(10).Substring(0, 10)
                    .TXBid_aggreg_2.Text = DR.GetString(10).Substring(10, 2)
                    .TXBid_area.Text = DR.GetString(11)
                    .TXBid_infra_a.Text = DR.GetString(12)
                    .TXBid_infra_b.Text = DR.GetString(13)
                    .TXBid_infra_c.Text = DR.GetString(14)
                    .TXBid_infra_d.Text = DR.GetString(15)
                    ' The eleven boxes take columns 16 to 26 in array order. Each value becomes
                    ' text implicitly, and a null field throws InvalidCastException.
                    Dim numeri() As TextBox = {.TXBunità_st, .TXBedifici_st, .TXBunità_GL, .TXBmurat, .TXBca, .TXBaltreUS, .TXBaltezza, .TXBsuperf, .TXBpiani_min, .TXBpiani_max, .TXBlungh}
                    For i As Integer = 0 To numeri.Length - 1
                        numeri(i).Text = DR.GetValue(16 + i)
                    Next
                    .TXBn_interf.Text = DR.GetString(27)
                    ' The sì/no pairs in column order: -1 checks sì, 0 checks no.
                    Dim sì() As RadioButton = {.RBTconnes_1_sì, .RBTconnes_2_sì, .RBTregol_1_sì, .RBTregol_2_sì, .RBTregol_3_sì, .RBTregol_4_sì, .RBTregol_5_sì, .RBTvuln_1_sì, .RBTvuln_2_sì, .RBTvuln_3_sì, .RBTvuln_4_sì, .RBTvuln_5_sì, .RBTvuln_6_sì, .RBTrinfor_1_sì, .RBTrinfor_2_sì}
                    Dim no() As RadioButton = {.RBTconnes_1_no, .RBTconnes_2_no, .RBTregol_1_no, .RBTregol_2_no, .RBTregol_3_no, .RBTregol_4_no, .RBTregol_5_no, .RBTvuln_1_no, .RBTvuln_2_no, .RBTvuln_3_no, .RBTvuln_4_no, .RBTvuln_5_no, .RBTvuln_6_no, .RBTrinfor_1_no, .RBTrinfor_2_no}
                    For i As Integer = 0 To sì.Length - 1
                        ' Fifteen pairs read columns 28 to 42. A stored True equals -1, and any
                        ' other value, 0 included, checks the no button.
                        If DR.GetValue(28 + i) = -1 Then sì(i).Checked = True Else no(i).Checked = True
                    Next
                    scegli(DR.GetValue(43), .RBTmorf_1, .RBTmorf_2, .RBTmorf_3)
                    .CKBubi_1.Checked = DR.GetBoolean(44)
                    .CKBubi_2.Checked = DR.GetBoolean(45)
                    scegli(DR.GetValue(46), .RBTzona_1, .RBTzona_2, .RBTzona_3)
                    .CKBinst_1.Checked = DR.GetBoolean(47)
                    .CKBinst_2.Checked = DR.GetBoolean(48)
                    .CKBinst_3.Checked = DR.GetBoolean(49)
                    .CKBinst_4.Checked = DR.GetBoolean(50)
                    .CKBinst_5.Checked = DR.GetBoolean(51)
                    .CKBlocal_1.Checked = DR.GetBoolean(52)
                    .CKBlocal_2.Checked = DR.GetBoolean(53)
                    .CKBlocal_3.Checked = DR.GetBoolean(54)
                    scegli(DR.GetValue(55), .RBTr_1, .RBTr_2, .RBTr_3, .RBTr_4)
                    ' Column 56 follows the same rule as the pairs above: -1 checks sì, anything
                    ' else checks no.
                    If DR.GetValue(56) = -1 Then .RBTalluvio_sì.Checked = True Else .RBTalluvio_no.Checked = True
                    .TXBid_as.Text = DR.GetString(57)
                    .TXBcheck.Text = DR.GetString(58)
                    .BTTstampa.Enabled = False
                End With
            End If
            DR.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
        ' This runs after the Try whatever its outcome, so the list closes even when the fill
        ' stopped half way.
        Me.Close()
    End Sub

End Class
