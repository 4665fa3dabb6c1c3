Imports System.Data.OleDb

''' <summary>
''' L'elenco delle schede AE della CLE scelta (Cle.TXBid_CLE): Aggiungi apre una scheda nuova,
''' Modifica la scheda della riga scelta.
''' </summary>
Public Class Aree_di_emergenza
    ''' <summary>
    ''' Holds the text of the last query built by compila or apri_AE; each of them overwrites it
    ''' before creating its command.
    ''' </summary>
    Public sSQL1 As String

    ''' <summary>
    ''' Each call returns a new, unopened connection to CLE_db.MDB in the application's startup
    ''' folder through the Jet 4.0 provider. Every caller opens the connection itself and closes it
    ''' in its own Finally block.
    ''' </summary>
    Private Function connessione() As OleDbConnection
        Return New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
    End Function

    ''' <summary>
    ''' A ogni ritorno (anche dalla chiusura di una scheda) l'elenco si ricarica; anche a Load, perché
    ''' Mono senza window manager non dà Activated.
    ''' </summary>
    Private Sub Aree_di_emergenza_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Load
        ' Clearing the chosen code and disabling Modifica here keeps the button off until a row is
        ' clicked again, because compila rebuilds the grid and clears its selection.
        TXBcodice_AE.Text = ""
        BTTmodifica.Enabled = False
        compila()
    End Sub

    Private Sub compila()
        Dim conn As OleDbConnection = connessione()
        ' The LIKE parameter is a prefix match on ID_AE. If TXBid_CLE holds ABC, the parameter
        ' becomes ABC% and returns every scheda whose ID_AE starts with ABC, sorted by that code.
        sSQL1 = "SELECT località,ID_area,denom,tipo_area,test,ID_AE FROM scheda_AE WHERE ID_AE LIKE ? ORDER BY ID_AE"
        Dim cmd As New OleDbCommand(sSQL1, conn)
        ' OleDb binds parameters by position, so the name "?" is only a label.
        cmd.Parameters.AddWithValue("?", Cle.TXBid_CLE.Text & "%")
        ' The grid is emptied before the query runs, so a failed query leaves it blank rather than
        ' stale.
        DTGaree.Rows.Clear()
        Try
            conn.Open()
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            While dr.Read
                ' Grid columns follow the SELECT order, so ID_AE ends up in column 5, where
                ' CellClick reads it. tipo_area goes through Choose: 1 gives Ammassamento, 2
                ' Ricovero, 3 both, and a value outside 1 to 3 yields Nothing.
                DTGaree.Rows.Add(dr.GetValue(0), dr.GetValue(1), dr.GetValue(2), Choose(dr.GetValue(3), "Ammassamento", "Ricovero", "Ammassamento e ricovero"), dr.GetValue(4), dr.GetValue(5))
            End While
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        DTGaree.ClearSelection()
        ' The row count is an Integer that becomes text through implicit conversion.
        TXBrich.Text = DTGaree.Rows.Count
    End Sub

    Private Sub DTGaree_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DTGaree.CellClick
        ' A click on the column header arrives with RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        TXBcodice_AE.Text = DTGaree.Item(5, e.RowIndex).Value
        BTTmodifica.Enabled = True
    End Sub

    Private Sub TSBaggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBaggiungi.Click
        ' The new scheda starts empty and has TXBid_ae unset. This form closes, and because
        ' Activated also handles Load, the list reloads when it is opened again.
        Dim scheda As New scheda_AE
        scheda.Show()
        Me.Close()
    End Sub

    Private Sub BTTmodifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTmodifica.Click
        apri_AE()
    End Sub

    ''' <summary>
    ''' Apre una nuova scheda_AE riempita dalla riga ID_AE = TXBcodice_AE (posizioni come
    ''' scheda_AE.colonne); TXBid_ae impostato fa sì che il salvataggio aggiorni la riga.
    ''' </summary>
    Private Sub apri_AE()
        Dim s As New scheda_AE
        Dim conn As OleDbConnection = connessione()
        ' The form is shown before it is filled, so its Load has already run when the fields are
        ' set below.
        s.Show()
        ' The ordinals read below, from 0 to 44, depend on the order of the columns in
        ' scheda_AE.colonne.
        sSQL1 = "SELECT " & scheda_AE.colonne & " FROM scheda_AE WHERE ID_AE = ?"
        Dim cmd As New OleDbCommand(sSQL1, conn)
        cmd.Parameters.AddWithValue("?", TXBcodice_AE.Text)
        Try
            conn.Open()
            Dim DR As OleDbDataReader = cmd.ExecuteReader
            ' If no row matches the code, the scheda stays open with its fields empty.
            If DR.Read Then
                s.DTPdata.Value = DR.GetDateTime(0)
                ' Switching to DropDown lets Text take a value that is not in the list. Disabling
                ' the box keeps region, province and comune fixed while a record is being edited.
                s.CMBregione.DropDownStyle = ComboBoxStyle.DropDown
                s.CMBregione.Enabled = False
                s.CMBregione.Text = DR.GetString(1)
                s.TXBistat1.Text = DR.GetString(2)
                s.CMBprovincia.DropDownStyle = ComboBoxStyle.DropDown
                s.CMBprovincia.Enabled = False
                s.CMBprovincia.Text = DR.GetString(3)
                s.TXBistat2.Text = DR.GetString(4)
                s.CMBcomune.DropDownStyle = ComboBoxStyle.DropDown
                s.CMBcomune.Enabled = False
                s.CMBcomune.Text = DR.GetString(5)
                s.TXBistat3.Text = DR.GetString(6)
                ' The locality list is filled using the codes in columns 4 and 6 before its Text
                ' is set.
                Elenchi.carica_località(s.CMBlocalità, DR.GetString(4), DR.GetString(6))
                s.CMBlocalità.DropDownStyle = ComboBoxStyle.DropDown
                s.CMBlocalità.Text = DR.GetString(7)
                s.TXBistat4.Text = DR.GetString(8)
                scegli(DR.GetValue(9), s.RBTtipo_1, s.RBTtipo_2, s.RBTtipo_3)
                s.TXBid_area.Text = DR.GetString(10)
                s.TXBden.Text = DR.GetString(11)
                scegli(DR.GetValue(12), s.RBTpiano_1, s.RBTpiano_2, s.RBTpiano_3)
                s.TXBanno_piano.Text = DR.GetString(13)
                s.TXBid_infra_a.Text = DR.GetString(14)
                s.TXBid_infra_b.Text = DR.GetString(15)
                s.TXBid_infra_c.Text = DR.GetString(16)
                s.TXBid_infra_d.Text = DR.GetString(17)
                ' GetValue results are turned into Text by implicit conversion, so a Null field
                ' raises an exception and leaves the rest of the form unfilled.
                s.TXBsuper.Text = DR.GetValue(18)
                s.TXBrett_max.Text = DR.GetValue(19)
                s.TXBrett_min.Text = DR.GetValue(20)
                scegli(DR.GetValue(21), s.RBTpav_1, s.RBTpav_2, s.RBTpav_3, s.RBTpav_4)
                scegli(DR.GetValue(22), s.RBTacqua_1, s.RBTacqua_2, s.RBTacqua_3, s.RBTacqua_4)
                scegli(DR.GetValue(23), s.RBTelett_1, s.RBTelett_2, s.RBTelett_3, s.RBTelett_4)
                scegli(DR.GetValue(24), s.RBTfogn_1, s.RBTfogn_2, s.RBTfogn_3, s.RBTfogn_4)
                s.TXBaggregati.Text = DR.GetValue(25)
                s.TXBmanufatti.Text = DR.GetValue(26)
                scegli(DR.GetValue(27), s.RBTmorf_1, s.RBTmorf_2, s.RBTmorf_3)
                s.CKBubi_1.Checked = DR.GetBoolean(28)
                s.CKBubi_2.Checked = DR.GetBoolean(29)
                ' La zona 3 abilita le caselle delle instabilità prima che si spuntino.
                scegli(DR.GetValue(30), s.RBTzona_1, s.RBTzona_2, s.RBTzona_3)
                s.CKBinst_1.Checked = DR.GetBoolean(31)
                s.CKBinst_2.Checked = DR.GetBoolean(32)
                s.CKBinst_3.Checked = DR.GetBoolean(33)
                s.CKBinst_4.Checked = DR.GetBoolean(34)
                s.CKBinst_5.Checked = DR.GetBoolean(35)
                s.CKBlocal_1.Checked = DR.GetBoolean(36)
                s.CKBlocal_2.Checked = DR.GetBoolean(37)
                s.CKBlocal_3.Checked = DR.GetBoolean(38)
                scegli(DR.GetValue(39), s.RBTfalda_1, s.RBTfalda_2, s.RBTfalda_3)
                scegli(DR.GetValue(40), s.RBTacque_1, s.RBTacque_2, s.RBTacque_3)
                scegli(DR.GetValue(41), s.RBTr_1, s.RBTr_2, s.RBTr_3, s.RBTr_4)
                ' alluvio: -1 sì, 0 no.
                If DR.GetBoolean(42) Then
                    s.RBTalluvio_sì.Checked = True
                Else
                    s.RBTalluvio_no.Checked = True
                End If
                s.TXBid_ae.Text = DR.GetString(43)
                s.TXBcheck.Text = DR.GetString(44)
                ' Printing stays disabled on a scheda that has just been loaded.
                s.BTTstampa.Enabled = False
            End If
            DR.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        ' This form closes whether or not the load succeeded, and the scheda stays open.
        Me.Close()
    End Sub

End Class
