Imports System
Imports System.Data.OleDb

Partial Public Class scheda_ES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the region list and the use codes (Decodifiche02) offered by CMBuso_1 and CMBuso_2.
    ''' </summary>
    Private Sub scheda_ES_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The region list is loaded before the Try, so a failure to open or read the database
        ' below does not stop it.
        Elenchi.carica_regioni(CMBregione)
        ' CLE_db.MDB must be in the startup folder. cambia_label_1 and cambia_label_2 read the
        ' same file to look up descriptions for these codes.
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        Dim cmd As New OleDbCommand("SELECT Codice FROM Decodifiche02 ORDER BY Codice", conn)
        Try
            conn.Open()
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            While dr.Read
                ' Each code is added to both combos in the same order, so the two lists match. A
                ' null Codice makes GetString throw, and the combos then keep only the codes read
                ' before it.
                CMBuso_1.Items.Add(dr.GetString(0))
                CMBuso_2.Items.Add(dr.GetString(0))
            End While
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This runs on both paths, so the connection is closed even when the query fails.
            conn.Close()
        End Try
    End Sub

    'CASCATA REGIONE - PROVINCIA - COMUNE - LOCALITA'
    Private Sub CMBregione_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBregione.SelectedIndexChanged
        ' Each cascade handler passes Elenchi its own combo, the combos below it and the TXBistat
        ' boxes; the region step is the only one that passes TXBistat1.
        Elenchi.scelta_regione(CMBregione, TXBistat1, CMBprovincia, TXBistat2, CMBcomune, TXBistat3, CMBlocalità, TXBistat4)
    End Sub

    Private Sub CMBprovincia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBprovincia.SelectedIndexChanged
        Elenchi.scelta_provincia(CMBprovincia, TXBistat2, CMBcomune, TXBistat3, CMBlocalità, TXBistat4)
    End Sub

    Private Sub CMBcomune_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBcomune.SelectedIndexChanged
        Elenchi.scelta_comune(CMBcomune, TXBistat2, TXBistat3, CMBlocalità, TXBistat4)
    End Sub

    Private Sub CMBlocalità_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBlocalità.SelectedIndexChanged
        Elenchi.scelta_località(CMBlocalità, TXBistat2, TXBistat3, TXBistat4)
    End Sub

    'SCELTA ISOLATO, POSIZIONE, FRONTE, SPECIALIZZAZIONE
    Private Sub RBTisolato_sì_CheckedChanged(sender As Object, e As EventArgs) Handles RBTisolato_sì.CheckedChanged, RBTisolato_no.CheckedChanged
        Me.LBLpos.BackColor = Color.Transparent
        ' A white background also clears the OrangeRed that BTTsalva_Click treats as a save block.
        ' That click turns it OrangeRed again if the box is still empty.
        Me.TXBid_unità.BackColor = Color.White
    End Sub

    Private Sub RBTposizio_1_CheckedChanged(sender As Object, e As EventArgs) Handles RBTposizio_1.CheckedChanged, RBTposizio_2.CheckedChanged, RBTposizio_3.CheckedChanged
        Me.LBLpos.BackColor = Color.Transparent
    End Sub

    Private Sub RBTfronte_sì_CheckedChanged(sender As Object, e As EventArgs) Handles RBTfronte_sì.CheckedChanged
        ' fronte holds the answer as text: "-1" for yes and "0" for no.
        fronte = "-1"
        Me.LBLfro.BackColor = Color.Transparent
    End Sub

    Private Sub RBTfronte_no_CheckedChanged(sender As Object, e As EventArgs) Handles RBTfronte_no.CheckedChanged
        fronte = "0"
        Me.LBLfro.BackColor = Color.Transparent
    End Sub

    Private Sub RBTspec_sì_CheckedChanged(sender As Object, e As EventArgs) Handles RBTspec_sì.CheckedChanged
        ' spec follows the same "-1" convention as fronte. This handler only enables Panel15; it
        ' never disables it.
        spec = "-1"
        Me.Panel15.Enabled = True
        Me.LBLspec.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Marks in yellow what is left to fill and sets TXBcheck to "ok" (complete sheet) or "ko";
    ''' compila and modifica save it in the test column.
    ''' </summary>
    Private Sub accessi()
        ' Labels stand in for radio and check groups that have no single box to colour. This
        ' method only turns things yellow, and the change handlers turn them back.
        Dim vuoti As New List(Of Control)
        If TXBindirizzo.Text = "" Then vuoti.Add(TXBindirizzo)
        If TXBden.Text = "" Then vuoti.Add(TXBden)
        ' "0" is the placeholder that the LostFocus handlers put back in an empty box, so it
        ' counts as missing.
        If TXBn_piani.Text = "0" Then vuoti.Add(TXBn_piani)
        If TXBaltezza_tot.Text = "0" Then vuoti.Add(TXBaltezza_tot)
        If TXBsuperf.Text = "0" Then vuoti.Add(TXBsuperf)
        If TXBore_g.Text = "0" Then vuoti.Add(TXBore_g)
        If TXBore_m.Text = "0" Then vuoti.Add(TXBore_m)
        ' Both years are flagged only when both are empty, so either one is enough.
        If TXBanno_p.Text = "" And TXBanno_c.Text = "" Then vuoti.AddRange({TXBanno_p, TXBanno_c})
        If CMBuso_1.Text = "" Then vuoti.Add(CMBuso_1)
        If CMBuso_2.Text = "" Then vuoti.Add(CMBuso_2)
        If RBTfun_4.Checked And TXBfun_4.Text = "" Then vuoti.Add(TXBfun_4)
        If RBTinterv_sì.Checked And TXBanno_int.Text = "" Then vuoti.Add(TXBanno_int)
        If RBTisolato_no.Checked And Not (RBTposizio_1.Checked Or RBTposizio_2.Checked Or RBTposizio_3.Checked) Then vuoti.Add(LBLpos)
        If Not (RBTfronte_sì.Checked Or RBTfronte_no.Checked) Then vuoti.Add(LBLfro)
        If Not (RBTspec_no.Checked Or RBTspecialis_1.Checked Or RBTspecialis_2.Checked Or RBTspecialis_3.Checked Or RBTspecialis_4.Checked) Then vuoti.Add(LBLspec)
        ' For these fields, a value of 0 means no choice has been made yet.
        If n_interr = 0 Then vuoti.Add(LBLint)
        If alt_piano = 0 Then vuoti.Add(LBLalt)
        If strutt_ver = 0 Then vuoti.Add(LBLstr)
        ' The masonry type is required only when strutt_ver is 4 or 5.
        If (strutt_ver = 4 Or strutt_ver = 5) And tipo_mur = 0 Then vuoti.Add(LBLtip_mu)
        If danno = 0 Then vuoti.Add(LBLdan)
        If stato_man = 0 Then vuoti.Add(LBLman)
        If morfologia = 0 Then vuoti.Add(LBLmorf)
        ' The installation boxes are required only when zona is 3.
        If zona = 3 And Not (CKBinst_1.Checked Or CKBinst_2.Checked Or CKBinst_3.Checked Or CKBinst_4.Checked Or CKBinst_5.Checked) Then vuoti.Add(LBLtip)
        If Not (RBTinterv_sì.Checked Or RBTinterv_no.Checked) Then vuoti.Add(LBLinterv)
        If verifica = 0 Then vuoti.Add(LBLver)
        If Not (RBTfun_1.Checked Or RBTfun_2.Checked Or RBTfun_3.Checked Or RBTfun_4.Checked) Then vuoti.Add(LBLfs)
        If CMBevento_1.Text = "" Then vuoti.Add(LBLev_1)
        If CMBevento_2.Text = "" Then vuoti.Add(LBLev_2)
        If CMBevento_3.Text = "" Then vuoti.Add(LBLev_3)
        For Each c As Control In vuoti
            c.BackColor = Color.Yellow
        Next
        ' For example, if only CMBevento_3 is empty, vuoti holds one control, LBLev_3 turns yellow
        ' and TXBcheck gets "ko".
        If vuoti.Count = 0 Then
            TXBcheck.Text = "ok"
        Else
            TXBcheck.Text = "ko"
        End If
    End Sub

    ''' <summary>Writes the form over its own row (ID_ES = TXBid_es).</summary>
    Private Sub modifica()
        Try
            compila(TXBid_es.Text)
        Catch myerror As Exception
            MessageBox.Show(myerror.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The key was changed: the row moves to the new ID (TXBid_es_m), and so does the form, so the
    ''' print and a later save use the new ID.
    ''' </summary>
    Private Sub modifica_2()
        ' The old key is kept because TXBid_es is overwritten next, and compila needs the old key
        ' to find the row.
        Dim ID_vecchio As String = TXBid_es.Text
        TXBid_es.Text = TXBid_es_m.Text
        Try
            compila(ID_vecchio)
        Catch myerror As Exception
            MessageBox.Show(myerror.Message)
        End Try
        ' When salvata is false after the call, the form goes back to the old ID, so a later save
        ' or print still uses it.
        If Not salvata Then TXBid_es.Text = ID_vecchio
    End Sub

    Private Sub BTTstampa_Click(sender As Object, e As EventArgs) Handles BTTstampa.Click
        invia_stampa()
        ' Process.Start opens sfilestr with the program associated with its file type.
        System.Diagnostics.Process.Start(sfilestr)
        BTTstampa.Enabled = False
    End Sub

    ''' <summary>Makes stampe\CLE_&lt;first 6 characters of the ID&gt;\archivio_ES if missing, then prints.</summary>
    Private Sub invia_stampa()
        ' TXBid_es needs at least 6 characters, or Substring throws. For example, "1234567890"
        ' gives stampe\CLE_123456\archivio_ES.
        Dim cartella As String = Application.StartupPath & "\stampe\CLE_" & TXBid_es.Text.Substring(0, 6) & "\archivio_ES"
        If Not System.IO.Directory.Exists(cartella) Then
            ' CreateDirectory also creates any missing parent folders, so the stampe folder does
            ' not need to exist beforehand.
            System.IO.Directory.CreateDirectory(cartella)
        End If
        STAMPAPDF()
    End Sub

End Class
