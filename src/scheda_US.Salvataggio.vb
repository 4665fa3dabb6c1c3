Imports System.Data.OleDb
Partial Public Class scheda_US
    Inherits System.Windows.Forms.Form

    ''' <summary>The columns of scheda_US in the order compila, modifica and Unità.apri_US use them.</summary>
    Friend Const colonne_US As String = "data_us,regione,cod_reg,provincia,cod_prov,comune,cod_com,località,cod_local,sezione,ID_aggr,ID_unit,ID_area,ID_infra_a,ID_infra_b,ID_infra_c,ID_infra_d,indirizzo,civico,isolato,posizio,fronte,spec,specialis,n_piani,n_interr,alt_piano,alt_totale,vol_unico,superf_m,strutt_ver,tipo_mur,cord_cat,pilastri,pilotis,sopraelev,danno,stato_man,pr_pubb,pr_priv,morf,ubic_sotto,ubic_sopra,zona_ms,inst_fran,inst_liq,inst_fag,inst_ced,inst_cav,frana_ar,frana_mon,frana_val,pai,alluvio,uso_att,uso_a,uso_a_1,uso_b,uso_b_1,uso_c,uso_c_1,uso_d,uso_d_1,uso_e,uso_e_1,uso_f,uso_f_1,uso_g,uso_g_1,epoca_1,epoca_2,epoca_3,epoca_4,epoca_5,epoca_6,epoca_7,epoca_8,utilizz,occupanti,ID_US,test"
    ''' <summary>True once scrivi has written its row.</summary>
    Private salvata As Boolean

    ''' <summary>Fills the region list and the use codes (Decodifiche02) offered by CMBdestin.</summary>
    Private Sub scheda_US_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Elenchi.carica_regioni fills CMBregione first; the four SelectedIndexChanged handlers
        ' below then take over as the user picks a region, province, comune and località.
        Elenchi.carica_regioni(CMBregione)
        ' The database is CLE_db.MDB in the program's own folder, opened through the Jet 4.0 OLE
        ' DB provider. scrivi builds the same connection string, so moving or renaming the file
        ' means changing both.
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        ' ORDER BY Codice gives CMBdestin its codes in sorted order, since Items.Add keeps the
        ' order in which items arrive.
        Dim cmd As New OleDbCommand("SELECT Codice FROM Decodifiche02 ORDER BY Codice", conn)
        Try
            conn.Open()
            ' The reader needs the connection opened on the line above and streams the rows one at
            ' a time.
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            While dr.Read
                ' GetString(0) expects Codice to be a text column. A null or non-text value
                ' throws, the catch below reports it, and the codes read up to that row stay in
                ' the list.
                CMBdestin.Items.Add(dr.GetString(0))
            End While
            dr.Close()
        Catch ex As Exception
            ' Any failure here, such as a missing database file or provider, is only reported. The
            ' form still opens, with CMBdestin empty or partly filled.
            MessageBox.Show(ex.Message)
        Finally
            ' Finally closes the connection on every path, including after an exception thrown
            ' while reading.
            conn.Close()
        End Try
    End Sub

    Private Sub CMBregione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBregione.SelectedIndexChanged
        ' Each handler passes its own combo box and code box, followed by every level below it.
        ' The lists shrink from the region call, which takes four combo and code pairs, down to
        ' the località call.
        Elenchi.scelta_regione(CMBregione, TXBistat1, CMBprovincia, TXBistat2, CMBcomune, TXBistat3, CMBlocalità, TXBistat4)
    End Sub
    Private Sub CMBprovincia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBprovincia.SelectedIndexChanged
        Elenchi.scelta_provincia(CMBprovincia, TXBistat2, CMBcomune, TXBistat3, CMBlocalità, TXBistat4)
    End Sub
    Private Sub CMBcomune_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBcomune.SelectedIndexChanged
        ' Besides its own pair and the località pair, the comune call also receives TXBistat2, the
        ' box paired with CMBprovincia in the calls above.
        Elenchi.scelta_comune(CMBcomune, TXBistat2, TXBistat3, CMBlocalità, TXBistat4)
    End Sub
    Private Sub CMBlocalità_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBlocalità.SelectedIndexChanged
        ' The località call takes its combo and three code boxes, but not TXBistat1.
        Elenchi.scelta_località(CMBlocalità, TXBistat2, TXBistat3, TXBistat4)
    End Sub

    ''' <summary>A refused save paints the box OrangeRed; typing the ID clears it.</summary>
    Private Sub TXBid_aggreg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_aggreg.TextChanged
        ' Any edit, even one that clears the box, restores white.
        TXBid_aggreg.BackColor = Color.White
    End Sub

    Private Sub BTTchiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTchiudi.Click
        ' Close raises FormClosing, which already shows Unità, so the Show call after it repeats
        ' that step.
        Me.Close()
        Unità.Show()
    End Sub
    Private Sub scheda_US_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' FormClosing runs for every way of closing, including the window's close box, so Unità
        ' comes back however the sheet is left.
        Unità.Show()
    End Sub

    Private Sub salva()
        ' Cancel skips everything: nothing is filled in, written or printed.
        If MessageBox.Show("Salvare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
            ' riempivuoti must run first. It writes "0" into blank numeric boxes, which valori
            ' later passes to CInt, and it sets TXBcheck, which valori stores as the last column,
            ' test.
            riempivuoti()
            ' codiceID runs before compila because compila writes the row as ID_US under whatever
            ' TXBid_us.Text holds at that moment.
            codiceID()
            ' compila always inserts a new row. On a database error, scrivi leaves salvata False.
            compila()
            If Not salvata Then
                ' No row was written, so the sheet stays new.
                TXBid_us.Text = ""
                Exit Sub
            End If
            ' The PDF is built only after the row is written. invia_stampa needs TXBid_us to have
            ' at least six characters for the folder name.
            invia_stampa()
            ' riempivuoti set TXBcheck during this same call, so the message matches the values
            ' just saved.
            If TXBcheck.Text = "ok" Then
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
            ' BTTstampa rebuilds and opens the PDF. Its Click handler disables the button again,
            ' so each successful save allows one more open.
            BTTstampa.Enabled = True
        End If
    End Sub

    ''' <summary>1..n for the checked one of the buttons, 0 when none is checked.</summary>
    Private Function scelto(ByVal ParamArray bottoni() As RadioButton) As Integer
        ' The loop returns on the first checked button, so the number depends on argument order.
        ' valori stores scelto(RBTposizio_1, RBTposizio_2, RBTposizio_3), which gives 2 when
        ' RBTposizio_2 is checked. Reordering the arguments changes the saved data.
        For i As Integer = 0 To bottoni.Length - 1
            If bottoni(i).Checked Then Return i + 1
        Next
        ' An empty argument list also returns 0.
        Return 0
    End Function

    ''' <summary>
    ''' Empty numeric boxes become "0"; then the fields a complete sheet needs are marked yellow
    ''' and TXBcheck says "ok" or "ko".
    ''' </summary>
    Private Sub riempivuoti()
        ' These eleven boxes are exactly the text fields that valori converts with CInt. A blank
        ' would make CInt throw, while "0" converts to 0.
        For Each txb As TextBox In New TextBox() {TXBn_piani, TXBaltezza_tot, TXBsuperf, TXBoccup, TXBuso_h, TXBuso_i, TXBuso_j, TXBuso_k, TXBuso_l, TXBuso_m, TXBuso_n}
            If txb.Text = "" Then txb.Text = "0"
        Next
        ' Only floors, total height and surface count as missing when 0; a 0 in the use or
        ' occupant boxes is accepted. This method only ever sets yellow and never restores a
        ' colour.
        For Each txb As TextBox In New TextBox() {TXBn_piani, TXBaltezza_tot, TXBsuperf}
            If txb.Text = "0" Then txb.BackColor = Color.Yellow
        Next
        ' LBLspec turns yellow when neither spec button is chosen, or when spec is yes but no
        ' specialis option is chosen. Spec no with no specialis option passes.
        If scelto(RBTspec_sì, RBTspec_no) = 0 Or (RBTspec_sì.Checked And scelto(RBTspecialis_1, RBTspecialis_2, RBTspecialis_3, RBTspecialis_4) = 0) Then LBLspec.BackColor = Color.Yellow
        If scelto(RBTpiani_in_1, RBTpiani_in_2, RBTpiani_in_3, RBTpiani_in_4) = 0 Then LBLint.BackColor = Color.Yellow
        If scelto(RBTalt_piano_1, RBTalt_piano_2, RBTalt_piano_3, RBTalt_piano_4) = 0 Then LBLalt.BackColor = Color.Yellow
        If scelto(RBTstrutt_1, RBTstrutt_2, RBTstrutt_3, RBTstrutt_4, RBTstrutt_5, RBTstrutt_6, RBTstrutt_7) = 0 Then LBLstr.BackColor = Color.Yellow
        ' Masonry type is required only for structure options 4 and 5. With any other structure
        ' choice, an empty masonry group is not flagged.
        If (RBTstrutt_4.Checked Or RBTstrutt_5.Checked) And scelto(RBTtipo_mur_1, RBTtipo_mur_2, RBTtipo_mur_3) = 0 Then LBLtip_mu.BackColor = Color.Yellow
        If scelto(RBTdanno_1, RBTdanno_2, RBTdanno_3, RBTdanno_4) = 0 Then LBLdan.BackColor = Color.Yellow
        If scelto(RBTstato_man_1, RBTstato_man_2, RBTstato_man_3) = 0 Then LBLman.BackColor = Color.Yellow
        If scelto(RBTmorf_1, RBTmorf_2, RBTmorf_3) = 0 Then LBLmorf.BackColor = Color.Yellow
        ' Instability types are required only under RBTzona_3. With that zone checked, at least
        ' one of the five CKBinst boxes must be ticked.
        If RBTzona_3.Checked And CKBinst_1.Checked = False And CKBinst_2.Checked = False And CKBinst_3.Checked = False And CKBinst_4.Checked = False And CKBinst_5.Checked = False Then LBLtip.BackColor = Color.Yellow
        ' At least one of the eight period boxes must be ticked, and several at once are allowed.
        If CKBepoca_1.Checked = False And CKBepoca_2.Checked = False And CKBepoca_3.Checked = False And CKBepoca_4.Checked = False And CKBepoca_5.Checked = False And CKBepoca_6.Checked = False And CKBepoca_7.Checked = False And CKBepoca_8.Checked = False Then LBLepo.BackColor = Color.Yellow
        If scelto(RBTutilizz_1, RBTutilizz_2, RBTutilizz_3, RBTutilizz_4, RBTutilizz_5, RBTutilizz_6, RBTutilizz_7) = 0 Then LBLuti.BackColor = Color.Yellow
        ' TXBcheck starts as "ok", and the loop turns it to "ko" if any listed control is yellow.
        ' A new required field needs its control added to this array as well as its own test
        ' above.
        TXBcheck.Text = "ok"
        For Each c As Control In New Control() {TXBn_piani, TXBaltezza_tot, TXBsuperf, LBLspec, LBLint, LBLalt, LBLstr, LBLtip_mu, LBLdan, LBLman, LBLmorf, LBLtip, LBLepo, LBLuti}
            If c.BackColor = Color.Yellow Then TXBcheck.Text = "ko"
        Next
    End Sub

    ''' <summary>The values of the columns of colonne_US, with ID as ID_US.</summary>
    Private Function valori(ByVal ID As String) As Object()
        ' The 81 values must stay in the exact order of colonne_US, because the OLE DB
        ' placeholders are matched by position. CInt(True) is -1 in Visual Basic, so a checked box
        ' is stored as -1 and an unchecked one as 0. ID_aggr is TXBid_aggreg and TXBid_aggreg_2
        ' joined: "12" and "3" give "123".
        Return New Object() {DTPdata.Text, CMBregione.Text, TXBistat1.Text, CMBprovincia.Text, TXBistat2.Text, CMBcomune.Text, TXBistat3.Text, CMBlocalità.Text, TXBistat4.Text, TXBsezione.Text,
            TXBid_aggreg.Text + TXBid_aggreg_2.Text, TXBid_unità.Text, TXBid_area.Text, TXBid_infra_a.Text, TXBid_infra_b.Text, TXBid_infra_c.Text, TXBid_infra_d.Text, TXBindirizzo.Text, TXBcivico.Text,
            CInt(RBTisolato_sì.Checked), scelto(RBTposizio_1, RBTposizio_2, RBTposizio_3), CInt(RBTfronte_sì.Checked), CInt(RBTspec_sì.Checked), scelto(RBTspecialis_1, RBTspecialis_2, RBTspecialis_3, RBTspecialis_4),
            CInt(TXBn_piani.Text), n_interr, alt_piano, CInt(TXBaltezza_tot.Text), volume, CInt(TXBsuperf.Text), strutt_ver, tipo_mur, cordoli, pilastri, pilotis, soprael, danno, stato_man,
            CInt(CKBpubb.Checked), CInt(CKBpriv.Checked), morfologia, CInt(CKBubi_1.Checked), CInt(CKBubi_2.Checked), zona,
            CInt(CKBinst_1.Checked), CInt(CKBinst_2.Checked), CInt(CKBinst_3.Checked), CInt(CKBinst_4.Checked), CInt(CKBinst_5.Checked), CInt(CKBlocal_1.Checked), CInt(CKBlocal_2.Checked), CInt(CKBlocal_3.Checked),
            pai, alluvio, CMBdestin.Text,
            CInt(CKBuso_a.Checked), CInt(TXBuso_h.Text), CInt(CKBuso_b.Checked), CInt(TXBuso_i.Text), CInt(CKBuso_c.Checked), CInt(TXBuso_j.Text), CInt(CKBuso_d.Checked), CInt(TXBuso_k.Text),
            CInt(CKBuso_e.Checked), CInt(TXBuso_l.Text), CInt(CKBuso_f.Checked), CInt(TXBuso_m.Text), CInt(CKBuso_g.Checked), CInt(TXBuso_n.Text),
            CInt(CKBepoca_1.Checked), CInt(CKBepoca_2.Checked), CInt(CKBepoca_3.Checked), CInt(CKBepoca_4.Checked), CInt(CKBepoca_5.Checked), CInt(CKBepoca_6.Checked), CInt(CKBepoca_7.Checked), CInt(CKBepoca_8.Checked),
            utilizz, CInt(TXBoccup.Text), ID, TXBcheck.Text}
    End Function
    ''' <summary>Runs sSQL1 with the sheet's values (ID as ID_US) and, for an update, the key it replaces.</summary>
    Private Sub scrivi(ByVal ID As String, Optional ByVal ID_vecchio As String = Nothing)
        ' A new connection is built for each call and closed in Finally. It points at the same
        ' database file as the Load handler.
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        ' sSQL1 must already hold the INSERT or UPDATE text; compila, modifica and modifica_2 set
        ' it just before calling here.
        Dim cmd As New OleDbCommand(sSQL1, conn)
        ' OleDb ignores parameter names, so each one is "?" and only the order counts.
        ' AddWithValue infers each type from the value: strings go as text, and CInt and scelto
        ' results go as integers.
        For Each v As Object In valori(ID)
            cmd.Parameters.AddWithValue("?", v)
        Next
        ' Only the UPDATE text has an 82nd placeholder, after WHERE ID_US =. For the INSERT,
        ' ID_vecchio is Nothing and exactly 81 parameters are added.
        If ID_vecchio IsNot Nothing Then cmd.Parameters.AddWithValue("?", ID_vecchio)
        ' salvata is reset before trying, so a failure leaves it False for salva and modifica_2 to
        ' read.
        salvata = False
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            ' salvata is set only when ExecuteNonQuery returns without throwing. An UPDATE whose
            ' WHERE matches no row also returns normally, so salvata is True in that case as well.
            salvata = True
        Catch ex As Exception
            ' The error is shown and not rethrown, so callers learn of it only through salvata.
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub
    Private Sub compila()
        ' Enumerable.Repeat gives 81 question marks, one for each name in colonne_US. A column
        ' added to colonne_US needs this count, and valori, changed to match.
        sSQL1 = "INSERT INTO scheda_US (" & colonne_US & ") VALUES (" & String.Join(",", Enumerable.Repeat("?", 81)) & ")"
        scrivi(TXBid_us.Text)
    End Sub
    Private Sub modifica()
        ' Replace turns each comma into " = ?,", so "data_us,regione" becomes "data_us =
        ' ?,regione". The appended " = ?" covers the last column, test. With the WHERE clause, the
        ' text has 82 placeholders.
        sSQL1 = "UPDATE scheda_US SET " & colonne_US.Replace(",", " = ?,") & " = ? WHERE ID_US = ?"
        ' The old and new keys are the same, so the row keeps its ID_US and every other column is
        ' overwritten.
        scrivi(TXBid_us.Text, TXBid_us.Text)
    End Sub
    ''' <summary>The key changed: the row takes the new key, and so does the form.</summary>
    Private Sub modifica_2()
        sSQL1 = "UPDATE scheda_US SET " & colonne_US.Replace(",", " = ?,") & " = ? WHERE ID_US = ?"
        ' The text of TXBid_us_m becomes the new ID_US value, while the current TXBid_us selects
        ' the row to change.
        scrivi(TXBid_us_m.Text, TXBid_us.Text)
        ' The form takes the new key only on success, so after a failed update it still names the
        ' old row.
        If salvata Then TXBid_us.Text = TXBid_us_m.Text
    End Sub

    ''' <summary>Makes the sheet's print folder, then writes the PDF (sfilestr).</summary>
    Private Sub invia_stampa()
        ' CreateDirectory makes every missing level of stampe\CLE_xxxxxx\archivio_US and does
        ' nothing when the folder already exists. The FileStream in STAMPAPDF needs that folder to
        ' be there. The folder name takes the first six characters of TXBid_us, so a shorter id
        ' throws here.
        System.IO.Directory.CreateDirectory(Application.StartupPath + "\stampe\CLE_" & TXBid_us.Text.Substring(0, 6) + "\archivio_US")
        STAMPAPDF()
    End Sub
    Private Sub BTTstampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTstampa.Click
        ' The PDF is rebuilt from the form's current contents, not from the saved row. Then
        ' sfilestr, the path STAMPAPDF has just set, is opened with the program associated with
        ' .pdf files.
        invia_stampa()
        System.Diagnostics.Process.Start(sfilestr)
        ' The button is disabled after one use, and salva enables it again after its next
        ' successful save.
        BTTstampa.Enabled = False
    End Sub

End Class
