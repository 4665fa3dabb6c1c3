' Drives the field-level behaviour of the scheda_ES form: white backgrounds for fields that have
' been filled, placeholder zeros, zero-padding of identifiers and dates, lookups of use
' descriptions, and the required-field check on save. White is the only completion record, so each
' TextChanged or SelectedIndexChanged handler whitens its field or its whole group, and some also
' clear a label highlight. Numeric fields hold "0", "00" or "0000" when empty; GotFocus clears the
' placeholder and LostFocus restores or pads it, and both steps change the text, so they also fire
' the matching TextChanged handler. The three event combos enable or reset their date triplets and
' type combos, and the two use combos query Decodifiche02 in CLE_db.mdb. Saving checks two
' identifiers, marks any missing one OrangeRed and only otherwise calls celle_gialle.
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Data

Partial Public Class scheda_ES
    Inherits System.Windows.Forms.Form

    'sub che impedisce di inserire un identificativo per l'infrastruttura già inserito precedentemente
    Private Sub controllo_ac_d()
        ' Flags TXBid_infra_d when its text equals any of the first three identifiers; the test is
        ' plain text equality, so an empty fourth field also matches an empty earlier field and is
        ' flagged.
        If TXBid_infra_d.Text = TXBid_infra_a.Text Or TXBid_infra_d.Text = TXBid_infra_b.Text Or TXBid_infra_d.Text = TXBid_infra_c.Text Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            ' Yellow marks the duplicate, and Exit Sub skips the reset below, so the mark stays
            ' until a later call finds no match or the field is emptied and loses focus.
            TXBid_infra_d.BackColor = Color.Yellow
            Exit Sub
        End If
        ' Reached only when there is no duplicate, so any earlier yellow mark is removed.
        TXBid_infra_d.BackColor = Color.White
    End Sub

    'SEZIONE MODIFICA SFONDO CONTROLLI COMPILATI ##############################
    'questa parte di codice fa in modo che quando un controllo
    'viene cliccato, il suo sfondo diventi bianco, in
    'modo da visualizzare quali controlli sono stati compilati

    'identificazione
    Private Sub TXBindirizzo_TextChanged(sender As Object, e As EventArgs) Handles TXBindirizzo.TextChanged
        ' Any edit, including clearing the field, turns it white; no handler here turns it back,
        ' so white means touched rather than valid.
        TXBindirizzo.BackColor = Color.White
    End Sub

    'unità locali
    Private Sub TXBden_TextChanged(sender As Object, e As EventArgs) Handles TXBden.TextChanged
        TXBden.BackColor = Color.White
    End Sub

    'tipologia struttura
    Private Sub TXBn_piani_TextChanged(sender As Object, e As EventArgs) Handles TXBn_piani.TextChanged
        ' Also fires when the GotFocus handler clears the "0" placeholder, so merely entering the
        ' field whitens it and clears the LBLint highlight.
        TXBn_piani.BackColor = Color.White
        LBLint.BackColor = Color.Transparent
    End Sub
    Private Sub TXBaltezza_tot_TextChanged(sender As Object, e As EventArgs) Handles TXBaltezza_tot.TextChanged
        TXBaltezza_tot.BackColor = Color.White
    End Sub
    Private Sub TXBsuperf_TextChanged(sender As Object, e As EventArgs) Handles TXBsuperf.TextChanged
        TXBsuperf.BackColor = Color.White
    End Sub
    Private Sub TXBfun_4_TextChanged(sender As Object, e As EventArgs) Handles TXBfun_4.TextChanged
        TXBfun_4.BackColor = Color.White
    End Sub
    Private Sub TXBore_g_TextChanged(sender As Object, e As EventArgs) Handles TXBore_g.TextChanged
        TXBore_g.BackColor = Color.White
    End Sub
    Private Sub TXBore_m_TextChanged(sender As Object, e As EventArgs) Handles TXBore_m.TextChanged
        TXBore_m.BackColor = Color.White
    End Sub

    'livelli di conoscenza e dato di progetto o costruzione ################################################
    Private Sub TXBanno_p_TextChanged(sender As Object, e As EventArgs) Handles TXBanno_p.TextChanged
        ' Whichever of TXBanno_p, TXBanno_c or TXBanno_int changes, all three and the three
        ' four-digit event date fields are whitened together, so filling one counts for the whole
        ' group.
        TXBanno_p.BackColor = Color.White
        TXBanno_c.BackColor = Color.White
        TXBanno_int.BackColor = Color.White
        TXBdata_a3.BackColor = Color.White
        TXBdata_b3.BackColor = Color.White
        TXBdata_c3.BackColor = Color.White
    End Sub
    Private Sub TXBanno_c_TextChanged(sender As Object, e As EventArgs) Handles TXBanno_c.TextChanged
        TXBanno_p.BackColor = Color.White
        TXBanno_c.BackColor = Color.White
        TXBanno_int.BackColor = Color.White
        TXBdata_a3.BackColor = Color.White
        TXBdata_b3.BackColor = Color.White
        TXBdata_c3.BackColor = Color.White
    End Sub
    Private Sub TXBanno_int_TextChanged(sender As Object, e As EventArgs) Handles TXBanno_int.TextChanged
        TXBanno_p.BackColor = Color.White
        TXBanno_c.BackColor = Color.White
        TXBanno_int.BackColor = Color.White
        TXBdata_a3.BackColor = Color.White
        TXBdata_b3.BackColor = Color.White
        TXBdata_c3.BackColor = Color.White
        ' Only edits to TXBanno_int clear the LBLinterv highlight; the other two handlers above
        ' leave it as it is.
        LBLinterv.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Enables or resets the first event's date triplet and type combo; index 0 counts as no event.
    ''' Example: choosing index 2 enables TXBdata_a1 to a3 and CMBtipo_1, and going back to index 0
    ''' disables them and writes "00", "00", "0000", the placeholders the GotFocus handlers
    ''' recognise and clear.
    ''' </summary>
    Private Sub CMBevento_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBevento_1.SelectedIndexChanged
        'se il tipo di intervento selezionato sul secondo menu a tendina
        'degli eventi occorsi fa riferimento ad un intervento (manutenzione straordinaria)
        ' e l'utente compila la data, abilita il menu a tendina per il tipo di
        'lavoro relativo all'intervento selezionato
        If CMBevento_1.SelectedIndex <> "0" Then

            ' Whitening here matters because these date fields may have been coloured by the group
            ' handlers or by earlier resets.
            TXBdata_a1.Enabled = True
            TXBdata_a2.Enabled = True
            TXBdata_a3.Enabled = True
            TXBdata_a1.BackColor = Color.White
            TXBdata_a2.BackColor = Color.White
            TXBdata_a3.BackColor = Color.White
            CMBtipo_1.Enabled = True

        Else

            'altrimenti, disabilita il menu a tendina successivo
            'e svuota il campo data
            TXBdata_a1.Enabled = False

            TXBdata_a2.Enabled = False

            TXBdata_a3.Enabled = False

            ' Writing the placeholders fires the TXBdata_a TextChanged handlers, which whiten the
            ' triplet before the explicit assignments below do it again.
            TXBdata_a1.Text = "00"

            TXBdata_a2.Text = "00"

            TXBdata_a3.Text = "0000"

            CMBtipo_1.Enabled = False
            ' Clearing the text means no work type stays shown for an event slot that was set back
            ' to index 0.
            CMBtipo_1.Text = ""
            TXBdata_a1.BackColor = Color.White
            TXBdata_a2.BackColor = Color.White
            TXBdata_a3.BackColor = Color.White
        End If
        ' The label highlight is cleared on any selection, index 0 included.
        LBLev_1.BackColor = Color.Transparent
    End Sub
    Private Sub CMBevento_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBevento_2.SelectedIndexChanged
        ' Same logic as CMBevento_1 for the second event slot, driving TXBdata_b1 to b3 and
        ' CMBtipo_2.
        If CMBevento_2.SelectedIndex <> "0" Then

            TXBdata_b1.Enabled = True
            TXBdata_b2.Enabled = True
            TXBdata_b3.Enabled = True
            TXBdata_b1.BackColor = Color.White
            TXBdata_b2.BackColor = Color.White
            TXBdata_b3.BackColor = Color.White
            CMBtipo_2.Enabled = True

        Else

            TXBdata_b1.Enabled = False

            TXBdata_b2.Enabled = False

            TXBdata_b3.Enabled = False

            TXBdata_b1.Text = "00"

            TXBdata_b2.Text = "00"

            TXBdata_b3.Text = "0000"

            CMBtipo_2.Enabled = False
            CMBtipo_2.Text = ""
            TXBdata_b1.BackColor = Color.White
            TXBdata_b2.BackColor = Color.White
            TXBdata_b3.BackColor = Color.White
        End If
        LBLev_2.BackColor = Color.Transparent
    End Sub
    Private Sub CMBevento_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBevento_3.SelectedIndexChanged
        ' Same logic again for the third event slot, driving TXBdata_c1 to c3 and CMBtipo_3.
        If CMBevento_3.SelectedIndex <> "0" Then

            TXBdata_c1.Enabled = True
            TXBdata_c2.Enabled = True
            TXBdata_c3.Enabled = True
            TXBdata_c1.BackColor = Color.White
            TXBdata_c2.BackColor = Color.White
            TXBdata_c3.BackColor = Color.White
            CMBtipo_3.Enabled = True

        Else

            TXBdata_c1.Enabled = False

            TXBdata_c2.Enabled = False

            TXBdata_c3.Enabled = False

            TXBdata_c1.Text = "00"

            TXBdata_c2.Text = "00"

            TXBdata_c3.Text = "0000"

            CMBtipo_3.Enabled = False
            CMBtipo_3.Text = ""
            TXBdata_c1.BackColor = Color.White
            TXBdata_c2.BackColor = Color.White
            TXBdata_c3.BackColor = Color.White
        End If
        LBLev_3.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Any change to one part of the first event date whitens all three parts, so the date behaves
    ''' as one field; the b and c triplets below follow the same pattern.
    ''' </summary>
    Private Sub TXBdata_a1_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_a1.TextChanged
        TXBdata_a1.BackColor = Color.White
        TXBdata_a2.BackColor = Color.White
        TXBdata_a3.BackColor = Color.White
    End Sub
    Private Sub TXBdata_a2_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_a2.TextChanged
        TXBdata_a1.BackColor = Color.White
        TXBdata_a2.BackColor = Color.White
        TXBdata_a3.BackColor = Color.White
    End Sub
    Private Sub TXBdata_a3_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_a3.TextChanged
        TXBdata_a1.BackColor = Color.White
        TXBdata_a2.BackColor = Color.White
        TXBdata_a3.BackColor = Color.White
    End Sub

    Private Sub TXBdata_b1_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_b1.TextChanged
        TXBdata_b1.BackColor = Color.White
        TXBdata_b2.BackColor = Color.White
        TXBdata_b3.BackColor = Color.White
    End Sub
    Private Sub TXBdata_b2_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_b2.TextChanged
        TXBdata_b1.BackColor = Color.White
        TXBdata_b2.BackColor = Color.White
        TXBdata_b3.BackColor = Color.White
    End Sub
    Private Sub TXBdata_b3_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_b3.TextChanged
        TXBdata_b1.BackColor = Color.White
        TXBdata_b2.BackColor = Color.White
        TXBdata_b3.BackColor = Color.White
    End Sub

    Private Sub TXBdata_c1_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_c1.TextChanged
        TXBdata_c1.BackColor = Color.White
        TXBdata_c2.BackColor = Color.White
        TXBdata_c3.BackColor = Color.White
    End Sub
    Private Sub TXBdata_c2_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_c2.TextChanged
        TXBdata_c1.BackColor = Color.White
        TXBdata_c2.BackColor = Color.White
        TXBdata_c3.BackColor = Color.White
    End Sub
    Private Sub TXBdata_c3_TextChanged(sender As Object, e As EventArgs) Handles TXBdata_c3.TextChanged
        TXBdata_c1.BackColor = Color.White
        TXBdata_c2.BackColor = Color.White
        TXBdata_c3.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Both use combos are whitened together, then the description of the chosen code is looked up
    ''' into LBLuso_o.
    ''' </summary>
    Private Sub CMBuso_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBuso_1.SelectedIndexChanged
        CMBuso_1.BackColor = Color.White
        CMBuso_2.BackColor = Color.White

        'chiama l'apposita sub che restituisce in un campo a parte
        'la descrizione dell'uso attuale non convenzionale
        Call cambia_label_1()
    End Sub

    ''' <summary>
    ''' Looks up the code shown in CMBuso_1 in Decodifiche02 and writes its description to LBLuso_o.
    ''' An error while opening or querying is shown in a message box and leaves the label unchanged;
    ''' the connection is closed at the end whether or not it opened.
    ''' </summary>
    Private Sub cambia_label_1()

        'stringa per la stringa di connessione
        Dim stringaconnessione As String

        'stringa per il percorso del database
        Dim dbfilename As String

        ' Application.StartupPath is the folder of the executable, not the current directory, so
        ' CLE_db.mdb must sit beside the program for both lookups to work.
        dbfilename = "data source=" & Application.StartupPath & "\CLE_db.mdb;"

        ' The Jet 4.0 OLE DB provider exists only for 32-bit processes, so these lookups need the
        ' application to run as 32-bit.
        stringaconnessione = "Provider=Microsoft.Jet.OLEDB.4.0;" & dbfilename & "Persist Security Info=False"

        ' sSQL1 is not declared in this method, so this assignment replaces query text held
        ' outside it, where other code can also read it.
        sSQL1 = "SELECT Descrizione FROM Decodifiche02 WHERE Codice = ?"

        'stringa per la connessione
        Dim conn As OleDbConnection = New OleDbConnection(stringaconnessione)

        'comando in sql per leggere i dati dal database
        Dim sCMD As OleDbCommand = New OleDbCommand(sSQL1, conn)
        ' OleDb binds parameters by position to the ? marks, so "@Codice" is only a label; the
        ' bound value is the combo's Text, which for an editable combo can be typed text that
        ' matches no code.
        sCMD.Parameters.AddWithValue("@Codice", CMBuso_1.Text)

        'prova ad aprire il database
        Try

            ' A failure to open is only reported; execution continues, and the State check below
            ' then skips the query.
            conn.Open()

        Catch ex As Exception

            'qualora non fosse possibile aprire il database
            MessageBox.Show(ex.Message)

        End Try

        'se il database è aperto
        If conn.State = ConnectionState.Open Then

            Try

                Dim myreader As OleDbDataReader

                myreader = sCMD.ExecuteReader()

                ' Every returned row overwrites the label, so with duplicate codes the last row
                ' wins, and with no matching row the label keeps its previous description.
                ' GetString throws if Descrizione is Null, which the Catch below reports.
                While myreader.Read = True

                    LBLuso_o.Text = myreader.GetString(0)

                End While

            Catch ex As Exception

                'se non è possibile eseguire la query
                MessageBox.Show(ex.Message)

            End Try

        End If

        'chiude il database
        conn.Close()
    End Sub
    ''' <summary>
    ''' Mirror of the CMBuso_1 handler: whitens both combos, then fills LBLuso_a from CMBuso_2's
    ''' code.
    ''' </summary>
    Private Sub CMBuso_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBuso_2.SelectedIndexChanged
        CMBuso_1.BackColor = Color.White
        CMBuso_2.BackColor = Color.White
        'chiama l'apposita sub che restituisce in un campo a parte
        'la descrizione dell'uso attuale convenzionale
        Call cambia_label_2()
    End Sub

    ''' <summary>
    ''' Same lookup as cambia_label_1 against the same table, differing only in reading CMBuso_2 and
    ''' writing LBLuso_a; a change to the query or connection string has to be made in both.
    ''' </summary>
    Private Sub cambia_label_2()

        'stringa per la stringa di connessione
        Dim stringaconnessione As String

        'stringa per il percorso del database
        Dim dbfilename As String

        dbfilename = "data source=" & Application.StartupPath & "\CLE_db.mdb;"

        stringaconnessione = "Provider=Microsoft.Jet.OLEDB.4.0;" & dbfilename & "Persist Security Info=False"

        sSQL1 = "SELECT Descrizione FROM Decodifiche02 WHERE Codice = ?"

        'stringa per la connessione
        Dim conn As OleDbConnection = New OleDbConnection(stringaconnessione)

        'comando in sql per leggere i dati dal database
        Dim sCMD As OleDbCommand = New OleDbCommand(sSQL1, conn)
        sCMD.Parameters.AddWithValue("@Codice", CMBuso_2.Text)

        'prova ad aprire il database
        Try

            conn.Open()

        Catch ex As Exception

            'qualora non fosse possibile aprire il database
            MessageBox.Show(ex.Message)

        End Try

        'se il database è aperto
        If conn.State = ConnectionState.Open Then

            Try

                Dim myreader As OleDbDataReader

                myreader = sCMD.ExecuteReader()

                While myreader.Read = True

                    LBLuso_a.Text = myreader.GetString(0)

                End While

            Catch ex As Exception

                'se non è possibile eseguire la query
                MessageBox.Show(ex.Message)

            End Try

        End If

        'chiude il database
        conn.Close()


    End Sub

    '###############################################################################

    'questa parte di codice fa in modo che il campo relativo all'identificativo
    'per l'infrastruttura successivo venga abilitato quando l'utente entra
    'nel campo precedente
    Private Sub TXBid_infra_a_GotFocus(sender As Object, e As EventArgs) Handles TXBid_infra_a.GotFocus

        ' Entering the first infrastructure field unlocks the second, so the four fields open one
        ' at a time as the user moves into them; no handler here disables them again.
        TXBid_infra_b.Enabled = True

    End Sub
    Private Sub TXBid_infra_b_GotFocus(sender As Object, e As EventArgs) Handles TXBid_infra_b.GotFocus

        TXBid_infra_c.Enabled = True

    End Sub
    Private Sub TXBid_infra_c_GotFocus(sender As Object, e As EventArgs) Handles TXBid_infra_c.GotFocus

        TXBid_infra_d.Enabled = True

    End Sub

    'sezione scomparsa dello "0" nei campi equivalenti (stesso numero di cifre)############################
    Private Sub TXBn_piani_GotFocus(sender As Object, e As EventArgs) Handles TXBn_piani.GotFocus

        ' Clears the "0" placeholder on entry so the user types into an empty box; the LostFocus
        ' handler puts "0" back if the field is left blank. TXBaltezza_tot, TXBsuperf, TXBpersone,
        ' TXBore_g and TXBore_m below use the same pair.
        If TXBn_piani.Text = "0" Then

            TXBn_piani.Text = ""

        End If

    End Sub
    Private Sub TXBaltezza_tot_GotFocus(sender As Object, e As EventArgs) Handles TXBaltezza_tot.GotFocus

        If TXBaltezza_tot.Text = "0" Then

            TXBaltezza_tot.Text = ""

        End If

    End Sub
    Private Sub TXBsuperf_GotFocus(sender As Object, e As EventArgs) Handles TXBsuperf.GotFocus

        If TXBsuperf.Text = "0" Then

            TXBsuperf.Text = ""

        End If

    End Sub
    Private Sub TXBpersone_GotFocus(sender As Object, e As EventArgs) Handles TXBpersone.GotFocus

        If TXBpersone.Text = "0" Then

            TXBpersone.Text = ""

        End If

    End Sub
    Private Sub TXBore_g_GotFocus(sender As Object, e As EventArgs) Handles TXBore_g.GotFocus

        If TXBore_g.Text = "0" Then

            TXBore_g.Text = ""

        End If

    End Sub
    Private Sub TXBore_m_GotFocus(sender As Object, e As EventArgs) Handles TXBore_m.GotFocus

        If TXBore_m.Text = "0" Then

            TXBore_m.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Day and month parts use "00" as the empty placeholder, the same text the event combo writes
    ''' when it resets a slot.
    ''' </summary>
    Private Sub TXBdata_a1_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_a1.GotFocus

        If TXBdata_a1.Text = "00" Then

            TXBdata_a1.Text = ""

        End If

    End Sub
    Private Sub TXBdata_a2_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_a2.GotFocus

        If TXBdata_a2.Text = "00" Then

            TXBdata_a2.Text = ""

        End If

    End Sub
    Private Sub TXBdata_a3_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_a3.GotFocus

        ' Year parts use the four-character "0000" placeholder, also written by the event combo
        ' reset.
        If TXBdata_a3.Text = "0000" Then

            TXBdata_a3.Text = ""

        End If

    End Sub

    Private Sub TXBdata_b1_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_b1.GotFocus

        If TXBdata_b1.Text = "00" Then

            TXBdata_b1.Text = ""

        End If

    End Sub
    Private Sub TXBdata_b2_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_b2.GotFocus

        If TXBdata_b2.Text = "00" Then

            TXBdata_b2.Text = ""

        End If

    End Sub
    Private Sub TXBdata_b3_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_b3.GotFocus

        If TXBdata_b3.Text = "0000" Then

            TXBdata_b3.Text = ""

        End If

    End Sub

    Private Sub TXBdata_c1_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_c1.GotFocus

        If TXBdata_c1.Text = "00" Then

            TXBdata_c1.Text = ""

        End If

    End Sub
    Private Sub TXBdata_c2_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_c2.GotFocus

        If TXBdata_c2.Text = "00" Then

            TXBdata_c2.Text = ""

        End If

    End Sub
    Private Sub TXBdata_c3_GotFocus(sender As Object, e As EventArgs) Handles TXBdata_c3.GotFocus

        If TXBdata_c3.Text = "0000" Then

            TXBdata_c3.Text = ""

        End If

    End Sub

    Private Sub TXBid_aggreg_LostFocus(sender As Object, e As EventArgs) Handles TXBid_aggreg.LostFocus

        ' Only non-empty values shorter than ten characters are padded, so an empty field stays
        ' empty and BTTsalva can still find it missing. Example: "4512" becomes "0000004512"; a
        ' value of ten or more characters is left as it is.
        If TXBid_aggreg.TextLength < 10 And TXBid_aggreg.TextLength <> 0 Then

            TXBid_aggreg.Text = TXBid_aggreg.Text.PadLeft(10, "0"c)

        End If

    End Sub

    Private Sub TXBid_aggreg_2_GotFocus(sender As Object, e As EventArgs) Handles TXBid_aggreg_2.GotFocus
        If TXBid_aggreg_2.Text = "00" Then

            TXBid_aggreg_2.Text = ""

        End If
    End Sub
    Private Sub TXBid_aggreg_2_LostFocus(sender As Object, e As EventArgs) Handles TXBid_aggreg_2.LostFocus

        ' Unlike the ten-character identifiers, this field is never left empty: blank becomes
        ' "00", and a single character such as "7" becomes "07".
        If TXBid_aggreg_2.Text = "" Then
            TXBid_aggreg_2.Text = "00"
        ElseIf TXBid_aggreg_2.TextLength < 2 Then

            TXBid_aggreg_2.Text = TXBid_aggreg_2.Text.PadLeft(2, "0"c)

        End If

    End Sub


    Private Sub TXBid_unità_LostFocus(sender As Object, e As EventArgs) Handles TXBid_unità.LostFocus

        ' Pads to three characters, so "5" becomes "005"; empty stays empty, which BTTsalva checks
        ' as a required field.
        If TXBid_unità.TextLength < 3 And TXBid_unità.TextLength <> 0 Then

            TXBid_unità.Text = TXBid_unità.Text.PadLeft(3, "0"c)

        End If

    End Sub

    Private Sub TXBid_area_LostFocus(sender As Object, e As EventArgs) Handles TXBid_area.LostFocus

        ' Same ten-character padding as TXBid_aggreg, so "12" becomes "0000000012".
        If TXBid_area.TextLength < 10 And TXBid_area.TextLength <> 0 Then

            TXBid_area.Text = TXBid_area.Text.PadLeft(10, "0"c)

        End If

    End Sub


    Private Sub TXBid_infra_a_LostFocus(sender As Object, e As EventArgs) Handles TXBid_infra_a.LostFocus
        ' Pads to ten characters like the other identifiers; an emptied field is set white, which
        ' for TXBid_infra_d also removes a yellow duplicate mark left by controllo_ac_d.
        If TXBid_infra_a.TextLength < 10 And TXBid_infra_a.TextLength <> 0 Then

            TXBid_infra_a.Text = TXBid_infra_a.Text.PadLeft(10, "0"c)

        ElseIf TXBid_infra_a.Text = "" Then
            TXBid_infra_a.BackColor = Color.White
        End If
    End Sub

    Private Sub TXBid_infra_b_LostFocus(sender As Object, e As EventArgs) Handles TXBid_infra_b.LostFocus
        If TXBid_infra_b.TextLength < 10 And TXBid_infra_b.TextLength <> 0 Then

            TXBid_infra_b.Text = TXBid_infra_b.Text.PadLeft(10, "0"c)

        ElseIf TXBid_infra_b.Text = "" Then
            TXBid_infra_b.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBid_infra_c_LostFocus(sender As Object, e As EventArgs) Handles TXBid_infra_c.LostFocus
        If TXBid_infra_c.TextLength < 10 And TXBid_infra_c.TextLength <> 0 Then

            TXBid_infra_c.Text = TXBid_infra_c.Text.PadLeft(10, "0"c)

        ElseIf TXBid_infra_c.Text = "" Then
            TXBid_infra_c.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBid_infra_d_LostFocus(sender As Object, e As EventArgs) Handles TXBid_infra_d.LostFocus
        If TXBid_infra_d.TextLength < 10 And TXBid_infra_d.TextLength <> 0 Then

            TXBid_infra_d.Text = TXBid_infra_d.Text.PadLeft(10, "0"c)

        ElseIf TXBid_infra_d.Text = "" Then
            TXBid_infra_d.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Restores "0" when the field is left blank, so it never holds an empty string after losing
    ''' focus. Entering and leaving without typing still whitens the field, because both the clear
    ''' on entry and this restore change the text.
    ''' </summary>
    Private Sub TXBn_piani_LostFocus(sender As Object, e As EventArgs) Handles TXBn_piani.LostFocus

        If TXBn_piani.Text = "" Then

            TXBn_piani.Text = "0"

        End If

    End Sub
    Private Sub TXBaltezza_tot_LostFocus(sender As Object, e As EventArgs) Handles TXBaltezza_tot.LostFocus

        If TXBaltezza_tot.Text = "" Then

            TXBaltezza_tot.Text = "0"

        End If

    End Sub
    Private Sub TXBsuperf_LostFocus(sender As Object, e As EventArgs) Handles TXBsuperf.LostFocus

        If TXBsuperf.Text = "" Then

            TXBsuperf.Text = "0"

        End If

    End Sub
    Private Sub TXBpersone_LostFocus(sender As Object, e As EventArgs) Handles TXBpersone.LostFocus

        If TXBpersone.Text = "" Then

            TXBpersone.Text = "0"

        End If

    End Sub
    Private Sub TXBore_g_LostFocus(sender As Object, e As EventArgs) Handles TXBore_g.LostFocus

        If TXBore_g.Text = "" Then

            TXBore_g.Text = "0"

        End If

    End Sub
    Private Sub TXBore_m_LostFocus(sender As Object, e As EventArgs) Handles TXBore_m.LostFocus

        If TXBore_m.Text = "" Then

            TXBore_m.Text = "0"

        End If

    End Sub
    ''' <summary>
    ''' Pads to three characters like TXBid_unità, so "7" becomes "007"; an emptied field is not
    ''' given a "0" placeholder back.
    ''' </summary>
    Private Sub TXBfun_4_LostFocus(sender As Object, e As EventArgs) Handles TXBfun_4.LostFocus

        If TXBfun_4.TextLength < 3 And TXBfun_4.TextLength <> 0 Then

            TXBfun_4.Text = TXBfun_4.Text.PadLeft(3, "0"c)

        End If

    End Sub

    Private Sub TXBdata_a1_LostFocus(sender As Object, e As EventArgs) Handles TXBdata_a1.LostFocus

        ' PadLeft fills the whole width, so "5" becomes "05" and an empty field becomes "00"; a
        ' lone "0" is the one short value left unchanged. The b and c handlers below repeat this.
        If TXBdata_a1.TextLength < 2 And TXBdata_a1.Text <> "0" Then

            TXBdata_a1.Text = TXBdata_a1.Text.PadLeft(2, "0"c)

        End If

    End Sub
    Private Sub TXBdata_a2_LostFocus(sender As Object, e As EventArgs) Handles TXBdata_a2.LostFocus

        If TXBdata_a2.TextLength < 2 And TXBdata_a2.Text <> "0" Then

            TXBdata_a2.Text = TXBdata_a2.Text.PadLeft(2, "0"c)

        End If

    End Sub

    Private Sub TXBdata_b1_LostFocus(sender As Object, e As EventArgs) Handles TXBdata_b1.LostFocus

        If TXBdata_b1.TextLength < 2 And TXBdata_b1.Text <> "0" Then

            TXBdata_b1.Text = TXBdata_b1.Text.PadLeft(2, "0"c)

        End If

    End Sub
    Private Sub TXBdata_b2_LostFocus(sender As Object, e As EventArgs) Handles TXBdata_b2.LostFocus

        If TXBdata_b2.TextLength < 2 And TXBdata_b2.Text <> "0" Then

            TXBdata_b2.Text = TXBdata_b2.Text.PadLeft(2, "0"c)

        End If

    End Sub

    Private Sub TXBdata_c1_LostFocus(sender As Object, e As EventArgs) Handles TXBdata_c1.LostFocus

        If TXBdata_c1.TextLength < 2 And TXBdata_c1.Text <> "0" Then

            TXBdata_c1.Text = TXBdata_c1.Text.PadLeft(2, "0"c)

        End If

    End Sub
    Private Sub TXBdata_c2_LostFocus(sender As Object, e As EventArgs) Handles TXBdata_c2.LostFocus

        If TXBdata_c2.TextLength < 2 And TXBdata_c2.Text <> "0" Then

            TXBdata_c2.Text = TXBdata_c2.Text.PadLeft(2, "0"c)

        End If

    End Sub

    'pulsante per il salvataggio dei dati inseriti su schermo
    Private Sub BTTsalva_Click(sender As Object, e As EventArgs) Handles BTTsalva.Click

        ' Each message holds the line for one missing field; for a field that is present it stays
        ' unassigned, and & joins it as an empty string in the text below.
        Dim msg1 As String
        Dim msg2 As String

        'controlla se tutti i campi obbligatori sono stati compilati
        'altrimenti li colora

        If TXBid_aggreg.Text = "" Then
            msg1 = Chr(10) & "- l'identificativo dell'aggregato (campo 6)"
            TXBid_aggreg.BackColor = Color.OrangeRed
        End If

        If TXBid_unità.Text = "" Then
            msg2 = Chr(10) & "- l'identificativo dell'unità strutturale (campo 7)"
            TXBid_unità.BackColor = Color.OrangeRed
        End If

        ' The decision reads the background colours, not the two If results, so a field blocks the
        ' save for as long as its background stays OrangeRed, and whatever whitens it is what lets
        ' a later save through.
        If TXBid_aggreg.BackColor = Color.OrangeRed Or TXBid_unità.BackColor = Color.OrangeRed Then
            ' Chr(10) line feeds put each missing field on its own line below the heading.
            MessageBox.Show("Per poter salvare i dati, è necessario inserire:" & Chr(10) & msg1 & msg2, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' Reached only when neither identifier is OrangeRed; the rest of the save is handed to
        ' celle_gialle.
        Call celle_gialle()


    End Sub

End Class
