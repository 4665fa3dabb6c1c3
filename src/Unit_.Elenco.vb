Imports System.Data.OleDb

''' <summary>
''' The US sheets of the current CLE (Cle.TXBid_CLE): the list, a row click chooses one, Modifica
''' opens it, Aggiungi opens an empty sheet.
''' </summary>
Partial Public Class Unità
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds only the last query text built by apri_US.
    ''' </summary>
    Public sSQL1 As String

    ''' <summary>
    ''' On showing and on return to the front: the count, the list and, in DTGnascosto, every column
    ''' that recupero_dati prints. Load too, as Activated needs a window manager.
    ''' </summary>
    Private Sub Unità_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, MyBase.Activated
        ' The choice is cleared on every reload, so Modifica cannot open a row picked before the
        ' list changed.
        TXBcodice_US.Text = ""
        BTTmodifica.Enabled = False
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        ' elenco feeds the visible grid, and the header texts below follow the order of its
        ' SELECT.
        Dim elenco As New OleDbDataAdapter("SELECT data_us,località,indirizzo,civico,ID_US,test FROM scheda_US WHERE ID_US LIKE ? ORDER BY ID_US", conn)
        elenco.SelectCommand.Parameters.AddWithValue("?", Cle.TXBid_CLE.Text & "%")
        ' tutto reads every column of the same rows in the same order for DTGnascosto. Both use
        ' the same CLE ID prefix, so for example a CLE ID of 123 matches 1231 and 123US2.
        Dim tutto As New OleDbDataAdapter("SELECT * FROM scheda_US WHERE ID_US LIKE ? ORDER BY ID_US", conn)
        tutto.SelectCommand.Parameters.AddWithValue("?", Cle.TXBid_CLE.Text & "%")
        ' Both adapters fill one DataSet over the one open connection, each into its own named
        ' table.
        Dim ds As New DataSet("us")
        Try
            conn.Open()
            elenco.Fill(ds, "elenco")
            tutto.Fill(ds, "tutto")
            ' Binding straight to the table rebuilds the columns, so index 4 is ID_US and index 5
            ' is test.
            DTGunità.DataSource = ds.Tables("elenco")
            DTGunità.Columns(0).HeaderText = "Data"
            DTGunità.Columns(1).HeaderText = "Località"
            DTGunità.Columns(2).HeaderText = "Indirizzo"
            DTGunità.Columns(3).HeaderText = "Civico"
            DTGunità.Columns(4).HeaderText = "Codice US"
            DTGunità.Columns(5).HeaderText = "Completa (ok/ko)"
            ' Clearing keeps the grid from showing a chosen row while TXBcodice_US is still empty.
            DTGunità.ClearSelection()
            DTGnascosto.DataSource = ds.Tables("tutto")
            ' The count covers the listed rows only. For example, three IDs that begin with the
            ' CLE ID give 3.
            TXBrich.Text = ds.Tables("elenco").Rows.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub DTGunità_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DTGunità.CellClick
        ' Clicking a column header gives RowIndex -1, which is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' The cell is found by column name, so this keeps working if the SELECT order changes.
        TXBcodice_US.Text = DTGunità.Item("ID_US", e.RowIndex).FormattedValue
        BTTmodifica.Enabled = True
    End Sub

    Private Sub BTTmodifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTmodifica.Click
        apri_US()
    End Sub

    ''' <summary>An empty sheet whose region, province and comune start as the CLE's.</summary>
    Private Sub TSBaggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBaggiungi.Click, TSMaggiungi.Click
        ' Show comes first so the sheet's Load has run before luogo_CLE writes the CLE's location
        ' into its controls.
        Dim nuova As New scheda_US
        nuova.Show()
        Elenchi.luogo_CLE(Cle.TXBid_CLE.Text, nuova.CMBregione, nuova.TXBistat1, nuova.CMBprovincia, nuova.TXBistat2, nuova.CMBcomune, nuova.TXBistat3)
        ' The list closes once the new sheet is shown.
        Me.Close()
    End Sub

    Private Sub TSBmanualeCLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBmanualeCLE.Click, ToolStripMenuItem2.Click
        aprimanuale()
    End Sub

    Private Sub TSBinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBinfo.Click, TSMinfo.Click
        Dim frmInfo As New startup
        frmInfo.Show()
    End Sub


    ''' <summary>-1 checks sì, 0 checks no.</summary>
    Private Sub sì_no(ByVal valore As Integer, ByVal sì As RadioButton, ByVal no As RadioButton)
        ' Any value other than -1 checks no, so a stored 1 or 2 also checks no. A Boolean True
        ' converts to -1 when passed in, so it checks sì.
        If valore = -1 Then sì.Checked = True Else no.Checked = True
    End Sub

    ''' <summary>
    ''' Opens a new scheda_US filled from the row TXBcodice_US (columns in scheda_US.colonne_US
    ''' order); its TXBid_us is set, so its save updates that row. Then this list closes (the sheet
    ''' shows it again when it closes).
    ''' </summary>
    Private Sub apri_US()
        ' Shown before it is filled, so its Load handler has already run.
        Dim CeckUS As New scheda_US
        CeckUS.Show()
        ' The column list comes from scheda_US.colonne_US, and the indexes read below must follow
        ' its order.
        sSQL1 = "SELECT " & scheda_US.colonne_US & " FROM scheda_US WHERE ID_US = ?"
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        Dim cmd As New OleDbCommand(sSQL1, conn)
        ' OleDb ignores the name @ID_US and binds by position, so this value fills the single ?
        ' mark.
        cmd.Parameters.AddWithValue("@ID_US", TXBcodice_US.Text)
        Try
            conn.Open()
            Dim DR As OleDbDataReader = cmd.ExecuteReader
            ' When no row matches, the sheet stays open and unfilled, and the list still closes.
            If DR.Read Then
                With CeckUS
                    .DTPdata.Value = DR.GetDateTime(0)
                    ' The location stays the stored one: the combos show it as text and are locked.
                    For Each cmb As ComboBox In New ComboBox() {.CMBregione, .CMBprovincia, .CMBcomune, .CMBlocalità}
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
                    ' The code boxes are made read-only so the stored codes stay as loaded.
                    .TXBistat1.ReadOnly = True
                    .TXBistat2.ReadOnly = True
                    .TXBistat3.ReadOnly = True
                    ' The località list is loaded from the stored province and comune codes before
                    ' the stored name is written into the combo.
                    Elenchi.carica_località(.CMBlocalità, .TXBistat2.Text, .TXBistat3.Text)
                    .CMBlocalità.Text = DR.GetString(7)
                    .TXBistat4.Text = DR.GetString(8)
                    .TXBsezione.Text = DR.GetString(9)
                    ' ID_aggr is split into two boxes: characters 0-9 and characters 10-11. It
                    ' needs at least 12 characters or Substring throws. For example, ABCDEFGHIJKL
                    ' gives ABCDEFGHIJ and KL.
                    .TXBid_aggreg.Text = DR.GetString(10).Substring(0, 10)
                    .TXBid_aggreg_2.Text = DR.GetString(10).Substring(10, 2)
                    .TXBid_unità.Text = DR.GetString(11)
                    .TXBid_area.Text = DR.GetString(12)
                    .TXBid_infra_a.Text = DR.GetString(13)
                    .TXBid_infra_b.Text = DR.GetString(14)
                    .TXBid_infra_c.Text = DR.GetString(15)
                    .TXBid_infra_d.Text = DR.GetString(16)
                    .TXBindirizzo.Text = DR.GetString(17)
                    .TXBcivico.Text = DR.GetString(18)
                    ' The stored answers come after the IDs, whose TextChanged handlers guess fronte.
                    sì_no(DR.GetValue(19), .RBTisolato_sì, .RBTisolato_no)
                    scegli(DR.GetValue(20), .RBTposizio_1, .RBTposizio_2, .RBTposizio_3)
                    sì_no(DR.GetValue(21), .RBTfronte_sì, .RBTfronte_no)
                    sì_no(DR.GetValue(22), .RBTspec_sì, .RBTspec_no)
                    scegli(DR.GetValue(23), .RBTspecialis_1, .RBTspecialis_2, .RBTspecialis_3, .RBTspecialis_4)
                    .TXBn_piani.Text = DR.GetValue(24)
                    scegli(DR.GetValue(25), .RBTpiani_in_1, .RBTpiani_in_2, .RBTpiani_in_3, .RBTpiani_in_4)
                    scegli(DR.GetValue(26), .RBTalt_piano_1, .RBTalt_piano_2, .RBTalt_piano_3, .RBTalt_piano_4)
                    .TXBaltezza_tot.Text = DR.GetValue(27)
                    sì_no(DR.GetValue(28), .RBTvolume_sì, .RBTvolume_no)
                    .TXBsuperf.Text = DR.GetValue(29)
                    scegli(DR.GetValue(30), .RBTstrutt_1, .RBTstrutt_2, .RBTstrutt_3, .RBTstrutt_4, .RBTstrutt_5, .RBTstrutt_6, .RBTstrutt_7)
                    scegli(DR.GetValue(31), .RBTtipo_mur_1, .RBTtipo_mur_2, .RBTtipo_mur_3)
                    sì_no(DR.GetValue(32), .RBTcordoli_sì, .RBTcordoli_no)
                    sì_no(DR.GetValue(33), .RBTpilastri_sì, .RBTpilastri_no)
                    sì_no(DR.GetValue(34), .RBTpilotis_sì, .RBTpilotis_no)
                    sì_no(DR.GetValue(35), .RBTsoprael_sì, .RBTsoprael_no)
                    scegli(DR.GetValue(36), .RBTdanno_1, .RBTdanno_2, .RBTdanno_3, .RBTdanno_4)
                    scegli(DR.GetValue(37), .RBTstato_man_1, .RBTstato_man_2, .RBTstato_man_3)
                    .CKBpubb.Checked = DR.GetBoolean(38)
                    .CKBpriv.Checked = DR.GetBoolean(39)
                    scegli(DR.GetValue(40), .RBTmorf_1, .RBTmorf_2, .RBTmorf_3)
                    .CKBubi_1.Checked = DR.GetBoolean(41)
                    .CKBubi_2.Checked = DR.GetBoolean(42)
                    scegli(DR.GetValue(43), .RBTzona_1, .RBTzona_2, .RBTzona_3)
                    ' caselle follows column order, so box i reads column 44 + i. CKBinst_1 reads
                    ' column 44 and CKBlocal_3 reads column 51.
                    Dim caselle() As CheckBox = {.CKBinst_1, .CKBinst_2, .CKBinst_3, .CKBinst_4, .CKBinst_5, .CKBlocal_1, .CKBlocal_2, .CKBlocal_3}
                    For i As Integer = 0 To caselle.Length - 1
                        caselle(i).Checked = DR.GetBoolean(44 + i)
                    Next
                    ' Column 52 comes right after the last instability box at 51.
                    scegli(DR.GetValue(52), .RBTr_1, .RBTr_2, .RBTr_3, .RBTr_4)
                    sì_no(DR.GetValue(53), .RBTalluvio_sì, .RBTalluvio_no)
                    .CMBdestin.DropDownStyle = ComboBoxStyle.DropDown
                    ' DropDown lets the stored text show even when it is not one of the items.
                    .CMBdestin.Text = DR.GetString(54)
                    ' Each use: its check box, then its number of units.
                    Dim usi() As CheckBox = {.CKBuso_a, .CKBuso_b, .CKBuso_c, .CKBuso_d, .CKBuso_e, .CKBuso_f, .CKBuso_g}
                    Dim numeri() As TextBox = {.TXBuso_h, .TXBuso_i, .TXBuso_j, .TXBuso_k, .TXBuso_l, .TXBuso_m, .TXBuso_n}
                    ' Columns alternate between check box and number. i = 0 reads columns 55 and
                    ' 56, and i = 6 reads 67 and 68.
                    For i As Integer = 0 To usi.Length - 1
                        usi(i).Checked = DR.GetBoolean(55 + 2 * i)
                        numeri(i).Text = DR.GetValue(56 + 2 * i)
                    Next
                    Dim epoche() As CheckBox = {.CKBepoca_1, .CKBepoca_2, .CKBepoca_3, .CKBepoca_4, .CKBepoca_5, .CKBepoca_6, .CKBepoca_7, .CKBepoca_8}
                    For i As Integer = 0 To epoche.Length - 1
                        ' The epochs continue at 69, after the last number at 68. i = 7 reads
                        ' column 76.
                        epoche(i).Checked = DR.GetBoolean(69 + i)
                    Next
                    ' Column 77 follows the eight epoch flags, and columns 78 to 80 below finish
                    ' the row.
                    scegli(DR.GetValue(77), .RBTutilizz_1, .RBTutilizz_2, .RBTutilizz_3, .RBTutilizz_4, .RBTutilizz_5, .RBTutilizz_6, .RBTutilizz_7)
                    .TXBoccup.Text = DR.GetValue(78)
                    .TXBid_us.Text = DR.GetString(79)
                    .TXBcheck.Text = DR.GetString(80)
                    .BTTstampa.Enabled = False
                End With
            End If
            DR.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
        ' The list closes whether the row was found, missing or the query failed.
        Me.Close()
    End Sub

End Class
