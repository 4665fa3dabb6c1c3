Imports System.Data.OleDb
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class scheda_AE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Le colonne della tabella scheda_AE nell'ordine in cui compila le scrive e l'elenco
    ''' Aree_di_emergenza le legge per posizione.
    ''' </summary>
    Friend Const colonne As String = "data_ae,regione,cod_reg,provincia,cod_prov,comune,cod_com,località,cod_local,tipo_area,ID_area,denom,piano,anno_piano,ID_infra_a,ID_infra_b,ID_infra_c,ID_infra_d,superf_m,rett_max,rett_min,pav_per,infra_acq,infra_ele,infra_fog,n_aggreg,n_manuf,morf,ubic_sotto,ubic_sopra,zona_ms,inst_fran,inst_liq,inst_fag,inst_ced,inst_cav,frana_ar,frana_mon,frana_val,falda,acq_sup,pai,alluvio,ID_AE,test"

#Region "apertura della scheda"
    ''' <summary>
    ''' Runs only for a new sheet, one whose TXBid_ae is still empty. It fills the place fields from
    ''' the CLE sheet's identifier and loads the località list. carica_località reads TXBistat2 and
    ''' TXBistat3 after luogo_CLE has been handed those boxes, so the two calls stay in this order.
    ''' The date starts at today.
    ''' </summary>
    Private Sub scheda_AE_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Una scheda aperta da Modifica ha già TXBid_ae e i suoi dati: resta com'è.
        If TXBid_ae.Text = "" Then
            ' A DropDown-style combo can show text that is not one of its list items, which a
            ' DropDownList combo cannot. Disabling the combos keeps region, province and comune
            ' fixed to the CLE sheet.
            CMBregione.DropDownStyle = ComboBoxStyle.DropDown
            CMBregione.Enabled = False
            CMBprovincia.DropDownStyle = ComboBoxStyle.DropDown
            CMBprovincia.Enabled = False
            CMBcomune.DropDownStyle = ComboBoxStyle.DropDown
            CMBcomune.Enabled = False
            Elenchi.luogo_CLE(Cle.TXBid_CLE.Text, CMBregione, TXBistat1, CMBprovincia, TXBistat2, CMBcomune, TXBistat3)
            Elenchi.carica_località(CMBlocalità, TXBistat2.Text, TXBistat3.Text)
            DTPdata.Value = Date.Today
        End If
    End Sub

    ''' <summary>
    ''' Picking a località passes the combo and the code boxes to Elenchi.scelta_località.
    ''' </summary>
    Private Sub CMBlocalità_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBlocalità.SelectedIndexChanged
        Elenchi.scelta_località(CMBlocalità, TXBistat2, TXBistat3, TXBistat4)
    End Sub
#End Region

#Region "scelte senza gestore"
    ''' <summary>
    ''' Each handler stores its group's code in the shared field that parametri sends to the
    ''' database. It also clears a yellow mark on the group's label. LBLtipoarea is not among the
    ''' controls evidenzia inspects, so clearing it never changes TXBcheck.
    ''' </summary>
    Private Sub RBTtipo_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTtipo_1.CheckedChanged
        tipo = "1"
        LBLtipoarea.BackColor = Color.Transparent
    End Sub
    Private Sub RBTtipo_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTtipo_2.CheckedChanged
        tipo = "2"
        LBLtipoarea.BackColor = Color.Transparent
    End Sub
    Private Sub RBTtipo_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTtipo_3.CheckedChanged
        tipo = "3"
        LBLtipoarea.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' The plan group sets piano, which parametri writes to the piano column. LBLpiano is one of
    ''' the labels that segna and evidenzia check.
    ''' </summary>
    Private Sub RBTpiano_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpiano_1.CheckedChanged
        piano = "1"
        LBLpiano.BackColor = Color.Transparent
    End Sub
    Private Sub RBTpiano_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpiano_2.CheckedChanged
        piano = "2"
        LBLpiano.BackColor = Color.Transparent
    End Sub
    Private Sub RBTpiano_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpiano_3.CheckedChanged
        piano = "3"
        LBLpiano.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' The paving group sets pavimentazione, written to pav_per. Clearing LBLpav_per lets a later
    ''' evidenzia pass report "ok" for this group.
    ''' </summary>
    Private Sub RBTpav_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpav_1.CheckedChanged
        pavimentazione = "1"
        LBLpav_per.BackColor = Color.Transparent
    End Sub
    Private Sub RBTpav_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpav_2.CheckedChanged
        pavimentazione = "2"
        LBLpav_per.BackColor = Color.Transparent
    End Sub
    Private Sub RBTpav_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpav_3.CheckedChanged
        pavimentazione = "3"
        LBLpav_per.BackColor = Color.Transparent
    End Sub
    Private Sub RBTpav_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpav_4.CheckedChanged
        pavimentazione = "4"
        LBLpav_per.BackColor = Color.Transparent
    End Sub
#End Region

#Region "salvataggio"
    ''' <summary>
    ''' Saves a new sheet. riempivuoti must run before compila: parametri calls CInt on the size
    ''' boxes, and an empty box would make that conversion fail. The same call also sets TXBcheck,
    ''' which is written to the test column. codiceID runs before compila because compila writes
    ''' TXBid_ae.Text as the ID_AE key. The PDF is written only after the row was stored.
    ''' </summary>
    Private Sub salva()
        Dim mex As DialogResult
        mex = MessageBox.Show("Salvare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If mex = Windows.Forms.DialogResult.OK Then
            riempivuoti()
            codiceID()
            If compila() Then
                invia_stampa()
                If TXBcheck.Text = "ok" Then
                    MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
                BTTstampa.Enabled = True
            Else
                ' Senza riga scritta la scheda resta nuova.
                TXBid_ae.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' TXBid_ae è la chiave con cui la scheda è salvata, TXBid_ae_m quella ricavata dai campi:
    ''' uguali aggiorna la riga (modifica), diverse la sposta alla nuova chiave (modifica_2).
    ''' </summary>
    Private Sub confronto_ID()
        ' Saves changes to a sheet that is already stored. Unlike salva it calls no codiceID, so
        ' TXBid_ae_m must already hold the key derived from the current fields. invia_stampa runs
        ' after modifica_2 may have moved TXBid_ae to the new key, so the PDF is named after the
        ' key the row now has.
        Dim mex As DialogResult
        Dim fatto As Boolean
        mex = MessageBox.Show("Modificare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If mex = Windows.Forms.DialogResult.OK Then
            riempivuoti()
            If TXBid_ae.Text = TXBid_ae_m.Text Then
                fatto = modifica()
            Else
                fatto = modifica_2()
            End If
            If fatto Then
                invia_stampa()
                BTTstampa.Enabled = True
                If TXBcheck.Text = "ok" Then
                    MessageBox.Show("I dati modificati sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("I dati modificati sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Le caselle numeriche vuote diventano "0", poi la catena segna in giallo i campi
    ''' mancanti (i gestori delle scelte e i TextChanged li riportano al colore normale) e
    ''' evidenzia scrive in TXBcheck "ok" o "ko".
    ''' </summary>
    Private Sub riempivuoti()
        ' All five boxes get "0", but only the first three count as missing when zero. Zero
        ' aggregates or zero isolated units is accepted as a complete answer.
        For Each casella As TextBox In New TextBox() {TXBsuper, TXBrett_max, TXBrett_min, TXBaggregati, TXBmanufatti}
            If casella.Text = "" Then
                casella.Text = "0"
            End If
        Next
        controllo_dim()
    End Sub

    ''' <summary>
    ''' A zero size is treated as missing. For example, an empty TXBsuper becomes "0" in riempivuoti
    ''' and is painted yellow here. The chain riempivuoti, controllo_dim, controllo_scelte,
    ''' evidenzia must keep this order, since evidenzia only reads the colours the earlier steps
    ''' set. Nothing here resets a colour to normal.
    ''' </summary>
    Private Sub controllo_dim()
        For Each casella As TextBox In New TextBox() {TXBsuper, TXBrett_max, TXBrett_min}
            If CInt(casella.Text) = 0 Then
                casella.BackColor = Color.Yellow
            End If
        Next
        controllo_scelte()
    End Sub

    Private Sub controllo_scelte()
        segna(LBLpiano, RBTpiano_1, RBTpiano_2, RBTpiano_3)
        segna(LBLpav_per, RBTpav_1, RBTpav_2, RBTpav_3, RBTpav_4)
        segna(LBLacqua, RBTacqua_1, RBTacqua_2, RBTacqua_3, RBTacqua_4)
        segna(LBLele, RBTelett_1, RBTelett_2, RBTelett_3, RBTelett_4)
        segna(LBLfogn, RBTfogn_1, RBTfogn_2, RBTfogn_3, RBTfogn_4)
        segna(LBLmorf, RBTmorf_1, RBTmorf_2, RBTmorf_3)
        segna(LBLzon, RBTzona_1, RBTzona_2, RBTzona_3)
        ' I tipi di instabilità servono solo in zona 3.
        If RBTzona_3.Checked And Not (CKBinst_1.Checked Or CKBinst_2.Checked Or CKBinst_3.Checked Or CKBinst_4.Checked Or CKBinst_5.Checked) Then
            LBLtip.BackColor = Color.Yellow
        End If
        segna(LBLfal, RBTfalda_1, RBTfalda_2, RBTfalda_3)
        segna(LBLacq, RBTacque_1, RBTacque_2, RBTacque_3)
        evidenzia()
    End Sub

    ''' <summary>
    ''' The ParamArray takes any number of radio buttons. If none is checked, Any returns False and
    ''' the label turns yellow. An already yellow label stays yellow even when a choice now exists,
    ''' unless a handler has cleared it.
    ''' </summary>
    Private Sub segna(ByVal etichetta As Label, ByVal ParamArray scelte() As RadioButton)
        If Not scelte.Any(Function(r) r.Checked) Then
            etichetta.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Starts from "ok" and downgrades to "ko" if any of the thirteen listed controls is yellow.
    ''' The result therefore depends only on colours, not on re-reading the field values.
    ''' </summary>
    Private Sub evidenzia()
        TXBcheck.Text = "ok"
        For Each c As Control In New Control() {TXBsuper, TXBrett_max, TXBrett_min, LBLpiano, LBLpav_per, LBLacqua, LBLele, LBLfogn, LBLmorf, LBLzon, LBLtip, LBLfal, LBLacq}
            If c.BackColor = Color.Yellow Then
                TXBcheck.Text = "ko"
            End If
        Next
    End Sub

    ''' <summary>I valori della scheda come parametri ?, nell'ordine di colonne.</summary>
    Private Sub parametri(ByVal comm As OleDbCommand, ByVal chiave As String)
        ' OLE DB binds "?" placeholders by position, not by name. This array must have exactly one
        ' value per name in colonne, 45 in all, in the same order, or values land in the wrong
        ' columns. chiave fills ID_AE and TXBcheck fills test. The dates, integers and Booleans
        ' are passed as typed values, not as text.
        Dim valori() As Object = {CDate(DTPdata.Text), CMBregione.Text, TXBistat1.Text, CMBprovincia.Text, TXBistat2.Text, CMBcomune.Text, TXBistat3.Text, CMBlocalità.Text, TXBistat4.Text,
            tipo, TXBid_area.Text, TXBden.Text, piano, TXBanno_piano.Text, TXBid_infra_a.Text, TXBid_infra_b.Text, TXBid_infra_c.Text, TXBid_infra_d.Text,
            CInt(TXBsuper.Text), CInt(TXBrett_max.Text), CInt(TXBrett_min.Text), pavimentazione, infra_acq, infra_ele, infra_fog, CInt(TXBaggregati.Text), CInt(TXBmanufatti.Text),
            morfologia, CKBubi_1.Checked, CKBubi_2.Checked, zona, CKBinst_1.Checked, CKBinst_2.Checked, CKBinst_3.Checked, CKBinst_4.Checked, CKBinst_5.Checked,
            CKBlocal_1.Checked, CKBlocal_2.Checked, CKBlocal_3.Checked, falda, acque, pai, alluvio, chiave, TXBcheck.Text}
        ' AddWithValue infers each parameter's type from the value's runtime type: Date, Integer,
        ' Boolean or String.
        For Each v As Object In valori
            comm.Parameters.AddWithValue("?", v)
        Next
    End Sub

    ''' <summary>Esegue sSQL1 con i valori della scheda; True se ha scritto una riga.</summary>
    Private Function scrivi(ByVal chiave As String, ByVal ParamArray dove() As String) As Boolean
        ' The extra values in dove are appended after the 45 sheet values, so they bind to
        ' placeholders that follow the column list, such as the WHERE key. The database is
        ' CLE_db.MDB in the program folder. On an exception the error is shown and the function
        ' returns its default, False. ExecuteNonQuery returning 0, for example when no row has the
        ' WHERE key, also gives False.
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        Dim comm As New OleDbCommand(sSQL1, conn)
        parametri(comm, chiave)
        For Each v As String In dove
            comm.Parameters.AddWithValue("?", v)
        Next
        Try
            conn.Open()
            ' More than zero affected rows counts as success.
            scrivi = comm.ExecuteNonQuery() > 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
    End Function

    Private Function compila() As Boolean
        ' Splitting colonne on commas gives 45 names, so the VALUES list becomes 45 "?" joined by
        ' commas. This matches the 45 values parametri adds.
        sSQL1 = "INSERT INTO scheda_AE (" & colonne & ") VALUES (" & String.Join(",", Enumerable.Repeat("?", colonne.Split(","c).Length)) & ")"
        compila = scrivi(TXBid_ae.Text)
    End Function

    Private Function modifica() As Boolean
        ' Replacing each comma with " = ?, " and appending " = ?" turns "data_ae,regione" into
        ' "data_ae = ?, regione = ?". This gives 45 assignments plus the WHERE placeholder, 46
        ' parameters. modifica passes TXBid_ae both as the new ID_AE value and as the WHERE key,
        ' so the key is left unchanged.
        sSQL1 = "UPDATE scheda_AE SET " & colonne.Replace(",", " = ?, ") & " = ? WHERE ID_AE = ?"
        modifica = scrivi(TXBid_ae.Text, TXBid_ae.Text)
    End Function

    ''' <summary>La riga passa alla chiave TXBid_ae_m, e con lei la scheda.</summary>
    Private Function modifica_2() As Boolean
        ' Same statement as modifica, but the ID_AE column receives TXBid_ae_m while the WHERE
        ' clause still finds the row by the old TXBid_ae.
        sSQL1 = "UPDATE scheda_AE SET " & colonne.Replace(",", " = ?, ") & " = ? WHERE ID_AE = ?"
        modifica_2 = scrivi(TXBid_ae_m.Text, TXBid_ae.Text)
        ' The form takes on the new key only if the row was really moved. Later saves and the PDF
        ' path then follow it.
        If modifica_2 Then
            TXBid_ae.Text = TXBid_ae_m.Text
        End If
    End Function
#End Region

#Region "stampa"
    ''' <summary>
    ''' Rewrites the PDF from the current fields, then opens the file at sfilestr, the path
    ''' STAMPAPDF has just set. The button stays disabled until the next successful save enables it
    ''' again.
    ''' </summary>
    Private Sub BTTstampa_Click(sender As Object, e As EventArgs) Handles BTTstampa.Click
        invia_stampa()
        System.Diagnostics.Process.Start(sfilestr)
        BTTstampa.Enabled = False
    End Sub

    Private Sub invia_stampa()
        ' The folder is named after the first six characters of the key. CreateDirectory does
        ' nothing if the folder already exists, and the folder must exist before STAMPAPDF opens
        ' its FileStream.
        System.IO.Directory.CreateDirectory(Application.StartupPath + "\stampe\CLE_" & TXBid_ae.Text.Substring(0, 6) + "\archivio_AE")
        STAMPAPDF()
    End Sub

    ''' <summary>
    ''' La scheda in PDF sopra il modulo vuoto schedaAE_1.jpg: una tabella di 40 colonne senza
    ''' bordi, una riga per campo con la didascalia a sinistra e il valore a destra.
    ''' </summary>
    Private Sub STAMPAPDF()
        ' Zero margins let the form image start at the page edge. The table is then placed over
        ' it.
        Dim pdfdoc As New Document(PageSize.A4, 0, 0, 0, 0)
        Dim percorsoesecuzione As String = System.Windows.Forms.Application.StartupPath & "\"
        ' The first six characters of the key name the CLE folder, and the whole key names the
        ' file. Two sheets therefore share a file only if they share a key.
        sfilestr = percorsoesecuzione & "stampe\CLE_" & TXBid_ae.Text.Substring(0, 6) & "\archivio_AE\AE_" & TXBid_ae.Text & ".pdf"
        Dim image_1 As iTextSharp.text.Image
        Dim table_1 As PdfPTable

        ' iTextSharp.LGPLv2.Core lascia aperto il file dopo Close: lo chiude flusso.Close().
        Dim flusso As New FileStream(sfilestr, FileMode.Create)
        ' FileMode.Create overwrites an existing PDF, so each save or print replaces the previous
        ' printout of the same key.
        PdfWriter.GetInstance(pdfdoc, flusso)
        pdfdoc.Open()
        image_1 = iTextSharp.text.Image.GetInstance(percorsoesecuzione & "schedaAE_1.jpg")
        image_1.ScalePercent(24)
        image_1.SetDpi(300, 300)
        image_1.Alignment = 8
        pdfdoc.Add(image_1)

        ' Each riga call adds cells spanning 18 + 22 = 40 columns, exactly one full row. The
        ' header and the 29 fields give 30 rows. The table takes 83.2% of the page width.
        table_1 = New PdfPTable(40)
        table_1.WidthPercentage = 83.2
        ' The title row is 60 points high, against 15.7 for the field rows.
        riga(table_1, "SCHEDA AE - AREE DI EMERGENZA", TXBid_ae.Text, 60)
        riga(table_1, "1 - Data di compilazione", DTPdata.Text)
        riga(table_1, "2 - Regione", CMBregione.Text & "  " & TXBistat1.Text)
        riga(table_1, "3 - Provincia", CMBprovincia.Text & "  " & TXBistat2.Text)
        riga(table_1, "4 - Comune", CMBcomune.Text & "  " & TXBistat3.Text)
        riga(table_1, "5 - Identificativo dell'area", TXBid_area.Text)
        riga(table_1, "6 - Località", CMBlocalità.Text & "  " & TXBistat4.Text)
        riga(table_1, "7 - Denominazione", TXBden.Text)
        riga(table_1, "8 - Tipo di area", scelta(RBTtipo_1, RBTtipo_2, RBTtipo_3))
        riga(table_1, "9 - Area prevista nel piano di emergenza", scelta(RBTpiano_1, RBTpiano_2, RBTpiano_3))
        riga(table_1, "10 - Anno del piano", TXBanno_piano.Text)
        ' Trim removes the spaces left by empty trailing identifiers. For example, only
        ' TXBid_infra_a set to "A" gives "A" instead of "A" followed by six spaces.
        riga(table_1, "11 - Infrastrutture di accessibilità/connessione", Trim(TXBid_infra_a.Text & "  " & TXBid_infra_b.Text & "  " & TXBid_infra_c.Text & "  " & TXBid_infra_d.Text))
        riga(table_1, "12 - Pavimentazione", scelta(RBTpav_1, RBTpav_2, RBTpav_3, RBTpav_4))
        riga(table_1, "13 - Superficie (m²)", TXBsuper.Text)
        riga(table_1, "14 - Rettangolo inscrivibile, lato massimo (m)", TXBrett_max.Text)
        riga(table_1, "15 - Rettangolo inscrivibile, lato minimo (m)", TXBrett_min.Text)
        riga(table_1, "16 - Rete idrica", scelta(RBTacqua_1, RBTacqua_2, RBTacqua_3, RBTacqua_4))
        riga(table_1, "17 - Rete elettrica", scelta(RBTelett_1, RBTelett_2, RBTelett_3, RBTelett_4))
        riga(table_1, "18 - Rete fognaria", scelta(RBTfogn_1, RBTfogn_2, RBTfogn_3, RBTfogn_4))
        riga(table_1, "19 - Aggregati strutturali interferenti", TXBaggregati.Text)
        riga(table_1, "20 - Unità strutturali isolate interferenti", TXBmanufatti.Text)
        riga(table_1, "21 - Morfologia", scelta(RBTmorf_1, RBTmorf_2, RBTmorf_3))
        riga(table_1, "22 - Ubicazione", spunte(CKBubi_1, CKBubi_2))
        riga(table_1, "23 - Zona di microzonazione sismica", scelta(RBTzona_1, RBTzona_2, RBTzona_3))
        riga(table_1, "24 - Tipo di instabilità", spunte(CKBinst_1, CKBinst_2, CKBinst_3, CKBinst_4, CKBinst_5))
        riga(table_1, "25 - Localizzazione della frana", spunte(CKBlocal_1, CKBlocal_2, CKBlocal_3))
        riga(table_1, "26 - Falda", scelta(RBTfalda_1, RBTfalda_2, RBTfalda_3))
        riga(table_1, "27 - Acque superficiali", scelta(RBTacque_1, RBTacque_2, RBTacque_3))
        riga(table_1, "28 - Rischio frana del PAI", scelta(RBTr_1, RBTr_2, RBTr_3, RBTr_4))
        riga(table_1, "29 - Area alluvionabile", scelta(RBTalluvio_sì, RBTalluvio_no))
        pdfdoc.Add(table_1)
        pdfdoc.Close()
        flusso.Close()
    End Sub

    ''' <summary>
    ''' The two spans must keep summing to the table's 40 columns. Otherwise cells would wrap onto
    ''' the next row and every following field would shift out of place on the form. FixedHeight
    ''' keeps each row aligned with the background image.
    ''' </summary>
    Private Sub riga(ByVal table_1 As PdfPTable, ByVal didascalia As String, ByVal valore As String, Optional ByVal altezza As Single = 15.7)
        Dim cella As PdfPCell
        cella = New PdfPCell(New Phrase(didascalia, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 18
        cella.FixedHeight = altezza
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(valore, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 22
        cella.FixedHeight = altezza
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
    End Sub

    ''' <summary>Il testo della scelta fatta nel gruppo ("" se nessuna).</summary>
    Private Function scelta(ByVal ParamArray gruppo() As RadioButton) As String
        ' Joins the texts of the checked buttons with no separator. With the usual single checked
        ' button this gives that button's text, and with none it gives an empty string.
        scelta = String.Join("", gruppo.Where(Function(r) r.Checked).Select(Function(r) r.Text))
    End Function

    ''' <summary>I testi delle caselle spuntate, separati da virgola.</summary>
    Private Function spunte(ByVal ParamArray caselle() As CheckBox) As String
        ' For example, with two boxes ticked whose texts are "A" and "B" the result is "A, B".
        ' With none ticked it is an empty string.
        spunte = String.Join(", ", caselle.Where(Function(c) c.Checked).Select(Function(c) c.Text))
    End Function
#End Region

End Class
