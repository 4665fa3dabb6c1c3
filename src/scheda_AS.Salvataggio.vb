Imports System.Data.OleDb
Partial Public Class scheda_AS
    Inherits System.Windows.Forms.Form

    ''' <summary>The columns of scheda_AS in the order compila, modifica and Aggregato use them.</summary>
    Friend Const colonne_AS As String = "data_as,regione,cod_reg,provincia,cod_prov,comune,cod_com,località,cod_local,sezione,ID_aggr,ID_area,ID_infra_a,ID_infra_b,ID_infra_c,ID_infra_d,unità_st,edifici_st,unità_GL,murat,ca,altre_US,alt_totale,superf_m,piani_min,piani_max,lungh,n_interf,volte,rifusioni,reg_1,reg_2,reg_3,reg_4,reg_5,vuln_1,vuln_2,vuln_3,vuln_4,vuln_5,vuln_6,rinf_1,rinf_2,morf,ubic_sotto,ubic_sopra,zona_ms,inst_fran,inst_liq,inst_fag,inst_ced,inst_cav,frana_ar,frana_mon,frana_val,pai,alluvio,ID_AS,test"
    ''' <summary>True once scrivi has written its row.</summary>
    Private salvata As Boolean

    ''' <summary>
    ''' Checks run in stages: the aggregate ID first, then the floors, then the key and the save.
    ''' </summary>
    Private Sub BTTsalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTsalva.Click
        ' The empty check runs on the raw text; TXBid_aggreg_LostFocus pads only non-empty text,
        ' so an untouched box still stops here before any other check.
        If TXBid_aggreg.Text = "" Then
            TXBid_aggreg.BackColor = Color.OrangeRed
            MessageBox.Show("Per poter salvare i dati, è necessario inserire:" + vbLf + vbLf + "- l'identificativo dell'aggregato strutturale", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            ' controllo_errori_1 only colours boxes and celle_gialle reads that colour to decide
            ' whether to go on, so the two must run in this order.
            controllo_errori_1()
            celle_gialle()
        End If
    End Sub
    Private Sub controllo_errori_1()
        ' Val reads the leading number and gives 0 for empty text, so an empty box counts as zero
        ' and never throws. Example: min "3" and max "2" give 3 and 2, and both boxes turn
        ' Chartreuse.
        Dim piani_min As Integer = Val(TXBpiani_min.Text)
        Dim piani_max As Integer = Val(TXBpiani_max.Text)
        ' Like the width pair of scheda_AC: a minimum above the maximum (a zero maximum included)
        ' marks both boxes.
        If piani_min <> 0 And piani_max < piani_min Then
            TXBpiani_min.BackColor = Color.Chartreuse
            TXBpiani_max.BackColor = Color.Chartreuse
        End If
    End Sub
    Private Sub celle_gialle()
        ' Only the minimum box is tested because controllo_errori_1 colours both together. The
        ' colour stays until TXBpiani_TextChanged sets it back to White, so pressing save again
        ' without editing a floor box shows this message again.
        If TXBpiani_min.BackColor = Color.Chartreuse Then
            MessageBox.Show("Per poter salvare i dati, è necessario verificare i campi evidenziati:" + vbLf + vbLf + "- il numero minimo di piani non può essere superiore al numero massimo di piani", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            controllo_ID()
        End If
    End Sub
    ''' <summary>
    ''' An empty TXBid_as means a sheet never saved: duplicates are looked for and it is inserted.
    ''' Otherwise the key is rebuilt into TXBid_as_m and compared with the stored one.
    ''' </summary>
    Private Sub controllo_ID()
        ' salva fills TXBid_as through codiceID and empties it again if the insert fails.
        If TXBid_as.Text = "" Then
            verifica_duplicati()
        Else
            ' codiceID_mod writes into TXBid_as_m, so TXBid_as keeps the stored key that
            ' confronto_ID compares with and that the UPDATE's WHERE looks for.
            codiceID_mod()
            confronto_ID()
        End If
    End Sub
    Private Sub verifica_duplicati()
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        ' OleDb binds the ? marks by position, not by the names given below, so the three
        ' AddWithValue calls must stay in this order.
        sSQL1 = "SELECT cod_prov,cod_com,ID_aggr FROM scheda_AS WHERE cod_prov = ? And cod_com = ? And ID_aggr = ?"
        Dim cmd As New OleDbCommand(sSQL1, conn)
        cmd.Parameters.AddWithValue("@cod_prov", TXBistat2.Text)
        cmd.Parameters.AddWithValue("@cod_com", TXBistat3.Text)
        ' The aggregate ID is searched with its suffix, as valori writes it, so "0000000123" and
        ' "07" are looked up as "000000012307".
        cmd.Parameters.AddWithValue("@ID_aggr", TXBid_aggreg.Text + TXBid_aggreg_2.Text)
        Dim trovata As Boolean
        Try
            conn.Open()
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            ' trovata is True when the reader returns at least one row; the returned columns are
            ' not read.
            trovata = dr.Read
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' On a failed query nothing is saved; Finally still closes the connection as the Exit
            ' Sub leaves.
            Exit Sub
        Finally
            conn.Close()
        End Try
        If trovata Then
            MessageBox.Show("La scheda è già presente nel database", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            salva()
        End If
    End Sub
    ''' <summary>The key: province code, comune code, 10-character aggregate ID and its 2-digit suffix.</summary>
    Private Sub codiceID()
        ' The parts are joined with no separator; compila stores this text as ID_AS and
        ' invia_stampa names the print folder after its first six characters.
        TXBid_as.Text = TXBistat2.Text + TXBistat3.Text + TXBid_aggreg.Text + TXBid_aggreg_2.Text
    End Sub
    Private Sub codiceID_mod()
        TXBid_as_m.Text = TXBistat2.Text + TXBistat3.Text + TXBid_aggreg.Text + TXBid_aggreg_2.Text
    End Sub
    Private Sub salva()
        If MessageBox.Show("Salvare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
            ' riempivuoti must come before compila: it turns empty numeric boxes into "0" so the
            ' CInt calls in valori have a number to convert, and it sets TXBcheck, which is
            ' written as the test column.
            riempivuoti()
            ' codiceID must run before compila because compila passes TXBid_as.Text to scrivi as
            ' the ID_AS value.
            codiceID()
            compila()
            ' scrivi sets salvata to False before the command runs and to True only if it
            ' completed without an exception.
            If Not salvata Then
                ' No row was written, so the sheet stays new.
                TXBid_as.Text = ""
                Exit Sub
            End If
            ' invia_stampa reads TXBid_as for the folder name, so it runs only after a successful
            ' write has left the key in place.
            invia_stampa()
            If TXBcheck.Text = "ok" Then
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
            ' The print button is enabled only after a save; BTTstampa_Click disables it again
            ' after printing.
            BTTstampa.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The same key updates the row in place (modifica); a changed key moves the row and the form
    ''' to the new key (modifica_2).
    ''' </summary>
    Private Sub confronto_ID()
        If MessageBox.Show("Modificare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
            ' As in salva, riempivuoti fills empty numbers and recomputes TXBcheck before the row
            ' is written.
            riempivuoti()
            If TXBid_as.Text = TXBid_as_m.Text Then
                modifica()
            Else
                modifica_2()
            End If
            ' A failed update leaves TXBid_as unchanged, because modifica_2 copies the new key
            ' only on success, so the sheet keeps pointing at the stored row.
            If Not salvata Then Exit Sub
            invia_stampa()
            BTTstampa.Enabled = True
            If TXBcheck.Text = "ok" Then
                MessageBox.Show("I dati modificati sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty numeric boxes become "0"; then the fields a complete sheet needs are marked yellow
    ''' and TXBcheck says "ok" or "ko".
    ''' </summary>
    Private Sub riempivuoti()
        ' These eleven boxes are the numeric columns that valori converts with CInt; "" would not
        ' convert, "0" does.
        For Each txb As TextBox In New TextBox() {TXBunità_st, TXBedifici_st, TXBunità_GL, TXBmurat, TXBca, TXBaltreUS, TXBaltezza, TXBsuperf, TXBpiani_min, TXBpiani_max, TXBlungh}
            If txb.Text = "" Then txb.Text = "0"
        Next
        ' A zero in any of these five quantities counts as missing; the yellow stays until the
        ' box's TextChanged handler sets it back to White.
        For Each txb As TextBox In New TextBox() {TXBunità_st, TXBaltezza, TXBsuperf, TXBpiani_min, TXBpiani_max}
            If txb.Text = "0" Then txb.BackColor = Color.Yellow
        Next
        If RBTmorf_1.Checked = False And RBTmorf_2.Checked = False And RBTmorf_3.Checked = False Then LBLmorf.BackColor = Color.Yellow
        If RBTzona_1.Checked = False And RBTzona_2.Checked = False And RBTzona_3.Checked = False Then LBLzon.BackColor = Color.Yellow
        ' The instability type is required only in zone 3, the one zone in which
        ' RBTzona_CheckedChanged leaves the CKBinst boxes enabled.
        If RBTzona_3.Checked And CKBinst_1.Checked = False And CKBinst_2.Checked = False And CKBinst_3.Checked = False And CKBinst_4.Checked = False And CKBinst_5.Checked = False Then LBLtip.BackColor = Color.Yellow
        evidenzia()
    End Sub
    Private Sub evidenzia()
        ' The verdict is read from colours, so a field flagged yellow in an earlier save still
        ' counts until its handler clears it; TXBcheck is saved as the test column and picks the
        ' complete or incomplete message.
        If TXBunità_st.BackColor = Color.Yellow Or TXBaltezza.BackColor = Color.Yellow Or TXBsuperf.BackColor = Color.Yellow Or TXBpiani_min.BackColor = Color.Yellow Or TXBpiani_max.BackColor = Color.Yellow Or LBLmorf.BackColor = Color.Yellow Or LBLzon.BackColor = Color.Yellow Or LBLtip.BackColor = Color.Yellow Then
            TXBcheck.Text = "ko"
        Else
            TXBcheck.Text = "ok"
        End If
    End Sub

    ''' <summary>The values of the columns of colonne_AS, with ID as ID_AS.</summary>
    Private Function valori(ByVal ID As String) As Object()
        ' The order and the count, 59, must match colonne_AS and the 59 marks of compila. CInt on
        ' a Boolean gives -1 for True and 0 for False, the same codes the option handlers store as
        ' text, so a checked CKBubi_1 writes -1 to ubic_sotto.
        Return New Object() {DTPdata.Text, CMBregione.Text, TXBistat1.Text, CMBprovincia.Text, TXBistat2.Text, CMBcomune.Text, TXBistat3.Text, CMBlocalità.Text, TXBistat4.Text, TXBsezione.Text,
            TXBid_aggreg.Text + TXBid_aggreg_2.Text, TXBid_area.Text, TXBid_infra_a.Text, TXBid_infra_b.Text, TXBid_infra_c.Text, TXBid_infra_d.Text,
            CInt(TXBunità_st.Text), CInt(TXBedifici_st.Text), CInt(TXBunità_GL.Text), CInt(TXBmurat.Text), CInt(TXBca.Text), CInt(TXBaltreUS.Text), CInt(TXBaltezza.Text), CInt(TXBsuperf.Text), CInt(TXBpiani_min.Text), CInt(TXBpiani_max.Text), CInt(TXBlungh.Text), TXBn_interf.Text,
            volte, rifusioni, reg_1, reg_2, reg_3, reg_4, reg_5, vuln_1, vuln_2, vuln_3, vuln_4, vuln_5, vuln_6, rinf_1, rinf_2,
            morfologia, CInt(CKBubi_1.Checked), CInt(CKBubi_2.Checked), zona, CInt(CKBinst_1.Checked), CInt(CKBinst_2.Checked), CInt(CKBinst_3.Checked), CInt(CKBinst_4.Checked), CInt(CKBinst_5.Checked),
            CInt(CKBlocal_1.Checked), CInt(CKBlocal_2.Checked), CInt(CKBlocal_3.Checked), pai, alluvio, ID, TXBcheck.Text}
    End Function
    ''' <summary>Runs sSQL1 with the sheet's values (ID as ID_AS) and, for an update, the key it replaces.</summary>
    Private Sub scrivi(ByVal ID As String, Optional ByVal ID_vecchio As String = Nothing)
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        ' sSQL1 must already hold the INSERT or UPDATE text; compila, modifica and modifica_2 set
        ' it just before calling.
        Dim cmd As New OleDbCommand(sSQL1, conn)
        For Each v As Object In valori(ID)
            cmd.Parameters.AddWithValue("?", v)
        Next
        ' For an UPDATE this 60th parameter fills the ? of WHERE ID_AS.
        If ID_vecchio IsNot Nothing Then cmd.Parameters.AddWithValue("?", ID_vecchio)
        ' Reset first so a failure leaves False even after an earlier successful save.
        salvata = False
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            salvata = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub
    Private Sub compila()
        ' The Repeat gives "?,?,...,?" with 59 marks, one per column of colonne_AS.
        sSQL1 = "INSERT INTO scheda_AS (" & colonne_AS & ") VALUES (" & String.Join(",", Enumerable.Repeat("?", 59)) & ")"
        scrivi(TXBid_as.Text)
    End Sub
    Private Sub modifica()
        ' Replace turns "data_as,regione,..." into "data_as = ?,regione = ?,..." and the appended
        ' " = ?" covers the last column, test; the WHERE adds a 60th mark.
        sSQL1 = "UPDATE scheda_AS SET " & colonne_AS.Replace(",", " = ?,") & " = ? WHERE ID_AS = ?"
        ' The key does not change, so the same text is both the new ID_AS and the row to find.
        scrivi(TXBid_as.Text, TXBid_as.Text)
    End Sub
    Private Sub modifica_2()
        sSQL1 = "UPDATE scheda_AS SET " & colonne_AS.Replace(",", " = ?,") & " = ? WHERE ID_AS = ?"
        ' The row found by the old key gets the new key as ID_AS; copying it into TXBid_as only on
        ' success keeps later saves pointing at the stored row.
        scrivi(TXBid_as_m.Text, TXBid_as.Text)
        If salvata Then TXBid_as.Text = TXBid_as_m.Text
    End Sub

    ''' <summary>Makes the sheet's print folder, then writes the PDF (sfilestr).</summary>
    Private Sub invia_stampa()
        ' CreateDirectory does nothing if the folder exists and makes any missing parent folders;
        ' Substring(0, 6) throws if the key has fewer than six characters.
        System.IO.Directory.CreateDirectory(Application.StartupPath + "\stampe\CLE_" & TXBid_as.Text.Substring(0, 6) + "\archivio_AS")
        STAMPAPDF()
    End Sub
    Private Sub BTTstampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTstampa.Click
        invia_stampa()
        ' Process.Start on a file path opens the file with the program associated with its type.
        System.Diagnostics.Process.Start(sfilestr)
        ' The button stays disabled until the next successful save or update enables it.
        BTTstampa.Enabled = False
    End Sub

End Class
