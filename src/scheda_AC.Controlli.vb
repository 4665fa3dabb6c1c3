' Validates and saves the scheda_AC form into the Jet database CLE_db.MDB beside the executable.
' Field background colours act as the error state: BTTsalva_Click paints missing mandatory fields
' OrangeRed and inconsistent pairs Chartreuse, and the TextChanged handlers turn them white again
' once the user edits them. A save runs in a fixed order: mandatory fields, then the pair checks,
' then celle_gialle, which reads the colours and goes on to controllo_ID. A blank TXBid_ac means a
' new sheet, which is checked for duplicates and inserted; otherwise the composite ID is rebuilt
' and compared before updating. Numeric boxes swap "0" and empty text on focus changes.
Imports System.Data.OleDb
Partial Public Class scheda_AC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Editing the field removes the OrangeRed mark set by BTTsalva_Click, so the next save attempt
    ''' judges it afresh.
    ''' </summary>
    Private Sub TXBid_infra_TextChanged(sender As Object, e As EventArgs) Handles TXBid_infra.TextChanged
        TXBid_infra.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' The widths are flagged as a pair by controllo_errori_1, so editing either one clears both
    ''' marks.
    ''' </summary>
    Private Sub TXBlar_max_TextChanged(sender As Object, e As EventArgs) Handles TXBlar_max.TextChanged
        TXBlar_max.BackColor = Color.White
        TXBlar_min.BackColor = Color.White
    End Sub
    Private Sub TXBlar_min_TextChanged(sender As Object, e As EventArgs) Handles TXBlar_min.TextChanged
        TXBlar_min.BackColor = Color.White
        TXBlar_max.BackColor = Color.White
    End Sub
    Private Sub TXBlungh_TextChanged(sender As Object, e As EventArgs) Handles TXBlungh.TextChanged
        TXBlungh.BackColor = Color.White
        TXBlungh_2.BackColor = Color.White
    End Sub
    Private Sub TXBlungh_2_TextChanged(sender As Object, e As EventArgs) Handles TXBlungh_2.TextChanged
        TXBlungh.BackColor = Color.White
        TXBlungh_2.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Clears a default "0" so the user can type straight over it; the matching LostFocus handler
    ''' puts "0" back if the box is left empty.
    ''' </summary>
    Private Sub TXBlar_max_GotFocus(sender As Object, e As EventArgs) Handles TXBlar_max.GotFocus
        If TXBlar_max.Text = "0" Then
            TXBlar_max.Text = ""
        End If
    End Sub
    Private Sub TXBlar_min_GotFocus(sender As Object, e As EventArgs) Handles TXBlar_min.GotFocus
        If TXBlar_min.Text = "0" Then
            TXBlar_min.Text = ""
        End If
    End Sub
    Private Sub TXBlungh_GotFocus(sender As Object, e As EventArgs) Handles TXBlungh.GotFocus
        If TXBlungh.Text = "0" Then
            TXBlungh.Text = ""
        End If
    End Sub
    Private Sub TXBlungh_2_GotFocus(sender As Object, e As EventArgs) Handles TXBlungh_2.GotFocus
        If TXBlungh_2.Text = "0" Then
            TXBlungh_2.Text = ""
        End If
    End Sub
    Private Sub TXBn_aggreg_GotFocus(sender As Object, e As EventArgs) Handles TXBn_aggreg.GotFocus
        If TXBn_aggreg.Text = "0" Then
            TXBn_aggreg.Text = ""
        End If
    End Sub
    Private Sub TXBn_manuf_GotFocus(sender As Object, e As EventArgs) Handles TXBn_manuf.GotFocus
        If TXBn_manuf.Text = "0" Then
            TXBn_manuf.Text = ""
        End If
    End Sub
    Private Sub TXBelem_1_GotFocus(sender As Object, e As EventArgs) Handles TXBelem_1.GotFocus
        If TXBelem_1.Text = "0" Then
            TXBelem_1.Text = ""
        End If
    End Sub
    Private Sub TXBelem_2_GotFocus(sender As Object, e As EventArgs) Handles TXBelem_2.GotFocus
        If TXBelem_2.Text = "0" Then
            TXBelem_2.Text = ""
        End If
    End Sub
    Private Sub TXBelem_3_GotFocus(sender As Object, e As EventArgs) Handles TXBelem_3.GotFocus
        If TXBelem_3.Text = "0" Then
            TXBelem_3.Text = ""
        End If
    End Sub
    Private Sub TXBelem_4_GotFocus(sender As Object, e As EventArgs) Handles TXBelem_4.GotFocus
        If TXBelem_4.Text = "0" Then
            TXBelem_4.Text = ""
        End If
    End Sub
    Private Sub TXBelem_5_GotFocus(sender As Object, e As EventArgs) Handles TXBelem_5.GotFocus
        If TXBelem_5.Text = "0" Then
            TXBelem_5.Text = ""
        End If
    End Sub
    Private Sub TXBpendenza_GotFocus(sender As Object, e As EventArgs) Handles TXBpendenza.GotFocus
        If TXBpendenza.Text = "0" Then
            TXBpendenza.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Left-pads a short non-empty identifier with zeros, e.g. "42" becomes "0000000042"; text of
    ''' ten or more characters and empty text are left as they are.
    ''' </summary>
    Private Sub TXBid_infra_LostFocus(sender As Object, e As EventArgs) Handles TXBid_infra.LostFocus
        If TXBid_infra.TextLength < 10 And TXBid_infra.TextLength <> 0 Then
            TXBid_infra.Text = TXBid_infra.Text.PadLeft(10, "0")
            TXBid_infra.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Leaving the box empty restores "0", so the numeric boxes handled here hold either a value or
    ''' "0" once focus moves away.
    ''' </summary>
    Private Sub TXBlar_max_LostFocus(sender As Object, e As EventArgs) Handles TXBlar_max.LostFocus
        If TXBlar_max.Text = "" Then
            TXBlar_max.Text = "0"
            TXBlar_max.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBlar_min_LostFocus(sender As Object, e As EventArgs) Handles TXBlar_min.LostFocus
        If TXBlar_min.Text = "" Then
            TXBlar_min.Text = "0"
            TXBlar_min.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBlungh_LostFocus(sender As Object, e As EventArgs) Handles TXBlungh.LostFocus
        If TXBlungh.Text = "" Then
            TXBlungh.Text = "0"
            TXBlungh.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBlungh_2_LostFocus(sender As Object, e As EventArgs) Handles TXBlungh_2.LostFocus
        If TXBlungh_2.Text = "" Then
            TXBlungh_2.Text = "0"
            TXBlungh_2.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBn_aggreg_LostFocus(sender As Object, e As EventArgs) Handles TXBn_aggreg.LostFocus
        If TXBn_aggreg.Text = "" Then
            TXBn_aggreg.Text = "0"
        End If
    End Sub
    Private Sub TXBn_manuf_LostFocus(sender As Object, e As EventArgs) Handles TXBn_manuf.LostFocus
        If TXBn_manuf.Text = "" Then
            TXBn_manuf.Text = "0"
        End If
    End Sub
    Private Sub TXBelem_1_LostFocus(sender As Object, e As EventArgs) Handles TXBelem_1.LostFocus
        If TXBelem_1.Text = "" Then
            TXBelem_1.Text = "0"
        End If
    End Sub
    Private Sub TXBelem_2_LostFocus(sender As Object, e As EventArgs) Handles TXBelem_2.LostFocus
        If TXBelem_2.Text = "" Then
            TXBelem_2.Text = "0"
        End If
    End Sub
    Private Sub TXBelem_3_LostFocus(sender As Object, e As EventArgs) Handles TXBelem_3.LostFocus
        If TXBelem_3.Text = "" Then
            TXBelem_3.Text = "0"
        End If
    End Sub
    Private Sub TXBelem_4_LostFocus(sender As Object, e As EventArgs) Handles TXBelem_4.LostFocus
        If TXBelem_4.Text = "" Then
            TXBelem_4.Text = "0"
        End If
    End Sub
    Private Sub TXBelem_5_LostFocus(sender As Object, e As EventArgs) Handles TXBelem_5.LostFocus
        If TXBelem_5.Text = "" Then
            TXBelem_5.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Empty text becomes "0"; a value above 90, e.g. "95", brings up a warning and clears the box,
    ''' and the box stays empty until it loses focus again.
    ''' </summary>
    Private Sub TXBpendenza_LostFocus(sender As Object, e As EventArgs) Handles TXBpendenza.LostFocus
        If TXBpendenza.Text = "" Then
            TXBpendenza.Text = "0"
        ElseIf TXBpendenza.Text > 90 Then
            MessageBox.Show("Attenzione: la pendenza massima dell'asse stradale non può essere maggiore di 90°", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            TXBpendenza.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Entry point for saving. It stops with a message if the identifier or the type is missing;
    ''' otherwise it runs the pair checks and hands over to celle_gialle.
    ''' </summary>
    Private Sub BTTsalva_Click(sender As Object, e As EventArgs) Handles BTTsalva.Click
        Dim errore As String
        Dim errore2 As String

        ' The messages stay unset when their field is fine, and an unset string adds nothing when
        ' joined with +.
        If TXBid_infra.Text = "" Then
            errore = vbLf + "- l'identificativo dell'infrastruttura (campo 6)"
            TXBid_infra.BackColor = Color.OrangeRed
        End If
        If RBTtipo_1.Checked = False And RBTtipo_2.Checked = False Then
            errore2 = vbLf + "- il tipo di infrastruttura (campo 5)"
            LBLtipoinfra.BackColor = Color.OrangeRed
        End If
        ' The decision reads the colours rather than the message strings, so a field still
        ' OrangeRed from an earlier attempt also blocks the save.
        If TXBid_infra.BackColor = Color.OrangeRed Or LBLtipoinfra.BackColor = Color.OrangeRed Then
            MessageBox.Show("Per poter salvare i dati, è necessario inserire:" + vbLf + errore2 + errore, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            ' The pair checks must run before celle_gialle, because celle_gialle decides only from
            ' the Chartreuse colours that these checks set.
            controllo_errori_1()
            controllo_errori_2()
            celle_gialle()
        End If
    End Sub
    ''' <summary>
    ''' Flags the width pair when the maximum is below the minimum, e.g. max 3 and min 5 gives 3
    ''' &lt; 5, so both turn Chartreuse. Empty text counts as 0. The boxes are never reset to white
    ''' here; only TextChanged does that.
    ''' </summary>
    Private Sub controllo_errori_1()
        Dim errore As Integer
        Dim errore2 As Integer
        If TXBlar_max.Text = "" Then
            errore = "0"
        Else
            errore = TXBlar_max.Text
        End If
        If TXBlar_min.Text = "" Then
            errore2 = "0"
        Else
            errore2 = TXBlar_min.Text
        End If
        If errore <> "0" And errore2 <> "0" Then
            If errore < errore2 Then
                TXBlar_max.BackColor = Color.Chartreuse
                TXBlar_min.BackColor = Color.Chartreuse
            End If
        ElseIf errore = "0" And errore2 <> "0" Then
            If errore < errore2 Then
                TXBlar_max.BackColor = Color.Chartreuse
                TXBlar_min.BackColor = Color.Chartreuse
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rule to the two length boxes: the length in TXBlungh must not be below the
    ''' length in TXBlungh_2.
    ''' </summary>
    Private Sub controllo_errori_2()
        Dim errore As Integer
        Dim errore2 As Integer
        If TXBlungh.Text = "" Then
            errore = "0"
        Else
            errore = TXBlungh.Text
        End If
        If TXBlungh_2.Text = "" Then
            errore2 = "0"
        Else
            errore2 = TXBlungh_2.Text
        End If
        If errore <> "0" And errore2 <> "0" Then
            If errore < errore2 Then
                TXBlungh.BackColor = Color.Chartreuse
                TXBlungh_2.BackColor = Color.Chartreuse
            End If
        ElseIf errore = "0" And errore2 <> "0" Then
            If errore < errore2 Then
                TXBlungh.BackColor = Color.Chartreuse
                TXBlungh_2.BackColor = Color.Chartreuse
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds one message for every Chartreuse pair found. Each pair is coloured together, so
    ''' testing one box per pair is enough. With no flagged pair, the save carries on to
    ''' controllo_ID.
    ''' </summary>
    Private Sub celle_gialle()
        Dim errore As String
        Dim errore2 As String

        If TXBlar_max.BackColor = Color.Chartreuse Then
            errore = vbLf + "- la larghezza massima (campo 14) non può essere inferiore alla larghezza minima (campo 15)"
        Else
            errore = ""
        End If
        If TXBlungh_2.BackColor = Color.Chartreuse Then
            errore2 = vbLf + "- la lunghezza complessiva (campo 16) non può essere inferiore alla lunghezza del tratto stradale senza aggregati e unità strutturali isolate interferenti (campo 17)"
        Else
            errore2 = ""
        End If

        If TXBlar_max.BackColor = Color.Chartreuse Or TXBlungh_2.BackColor = Color.Chartreuse Then
            MessageBox.Show("Per poter salvare i dati, è necessario verificare i campi evidenziati:" + vbLf + errore + errore2, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            controllo_ID()
        End If
    End Sub
    ''' <summary>
    ''' A blank TXBid_ac marks a sheet that has never been saved, since only codiceID in salva fills
    ''' it. A filled one means the sheet is being edited.
    ''' </summary>
    Private Sub controllo_ID()
        If TXBid_ac.Text = "" Then
            verifica_duplicati()
        Else
            codiceID_mod()
            confronto_ID()
        End If
    End Sub
    ''' <summary>
    ''' Checks for an existing row with the same province code, municipality code and identifier
    ''' before inserting. If a row is found, the save stops with a message; otherwise salva runs.
    ''' </summary>
    Private Sub verifica_duplicati()
        Dim sCon As String
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDbCommand
        Dim dc As OleDbDataReader

        ' The database file is always looked up in the application's startup folder, through the
        ' Jet 4.0 OLE DB provider.
        Dim loc_db As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        sCon = "Provider=Microsoft.Jet.OLEDB.4.0;" & loc_db & "Persist Security Info=False"
        'SQL: ricerca dato interno ai campi di tipo testo 
        sSQL1 = "SELECT cod_prov,cod_com,ID_infra FROM scheda_AC WHERE cod_prov= ? And cod_com = ? And ID_infra = ?"

        cn = New OleDb.OleDbConnection(sCon)
        cmd = New OleDb.OleDbCommand(sSQL1, cn)
        ' OLE DB binds "?" placeholders by position, not by name, so these three must be added in
        ' the same order as the WHERE clause.
        cmd.Parameters.AddWithValue("@cod_prov", TXBistat2.Text)
        cmd.Parameters.AddWithValue("@cod_com", TXBistat3.Text)
        cmd.Parameters.AddWithValue("@ID_infra", TXBid_infra.Text)

        'apertura della connessione
        Try
            ' If opening fails, the error is shown and the query is skipped through the State test
            ' below; no save takes place.
            cn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If cn.State = ConnectionState.Open Then
            Try
                dc = cmd.ExecuteReader
                ' One matching row is enough to count as a duplicate.
                If dc.Read() Then
                    MessageBox.Show("La scheda è già presente nel database", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Else
                    salva()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

        ' Runs on every path, including a failed open.
        cn.Close()
    End Sub
    ''' <summary>
    ''' The sheet key joins TXBistat2, TXBistat3 and the padded identifier, e.g. "12" + "034" +
    ''' "0000000042" gives "120340000000042".
    ''' </summary>
    Private Sub codiceID()
        TXBid_ac.Text = TXBistat2.Text + TXBistat3.Text + TXBid_infra.Text
    End Sub
    ''' <summary>
    ''' Builds the key from the current field values into TXBid_ac_m, leaving the stored key in
    ''' TXBid_ac untouched so confronto_ID can compare the two.
    ''' </summary>
    Private Sub codiceID_mod()
        TXBid_ac_m.Text = TXBistat2.Text + TXBistat3.Text + TXBid_infra.Text
    End Sub
    ''' <summary>
    ''' An unchanged key goes through modifica, a changed key through modifica_2. Both paths ask for
    ''' confirmation and stop silently when salvata is false after the write.
    ''' </summary>
    Private Sub confronto_ID()
        Dim mex As DialogResult
        ' Equal keys mean none of the three key fields changed since the last save.
        If TXBid_ac.Text = TXBid_ac_m.Text Then
            mex = MessageBox.Show("Modificare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            If mex = Windows.Forms.DialogResult.OK Then
                riempivuoti()
                modifica()
                If Not salvata Then Exit Sub
                invia_stampa()
                BTTstampa.Enabled = True
                If TXBcheck.Text = "ok" Then
                    MessageBox.Show("I dati modificati sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        ElseIf TXBid_ac.Text <> TXBid_ac_m.Text Then
            ' The key fields were edited, so the update goes through modifica_2 rather than
            ' modifica.
            mex = MessageBox.Show("Modificare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            If mex = Windows.Forms.DialogResult.OK Then
                riempivuoti()
                modifica_2()
                If Not salvata Then Exit Sub
                ' The new key becomes the stored one only after a successful write, so the next
                ' save compares against it.
                TXBid_ac.Text = TXBid_ac_m.Text
                invia_stampa()
                BTTstampa.Enabled = True
                ' TXBcheck holding "ok" selects the "complete" message; any other value selects
                ' the message asking the user to fill in the highlighted fields.
                If TXBcheck.Text = "ok" Then
                    MessageBox.Show("I dati modificati sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inserts a new sheet after confirmation. codiceID must run before compila so TXBid_ac holds
    ''' the key when the row is written.
    ''' </summary>
    Private Sub salva()
        Dim mex As DialogResult
        mex = MessageBox.Show("Salvare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If mex = Windows.Forms.DialogResult.OK Then
            riempivuoti()
            codiceID()
            compila()
            If Not salvata Then
                ' No row was written, so the sheet stays new.
                TXBid_ac.Text = ""
                Exit Sub
            End If
            ' Runs only after a successful write, as on the edit paths.
            invia_stampa()
            If TXBcheck.Text = "ok" Then
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
            ' Printing is enabled only once the sheet exists in the database.
            BTTstampa.Enabled = "True"
        End If
    End Sub
End Class
