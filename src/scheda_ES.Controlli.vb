' Checks the building-sheet form before it is saved and, when every check passes, sends it on to
' be stored. celle_gialle reads the form controls and runs a series of field rules. Each failing
' rule paints the offending controls Chartreuse and fills its own message string. If any message
' is set, all of them are shown together in one dialog and nothing is saved; otherwise
' controllo_ID runs. controllo_ID picks the new-sheet path when the identifier box is empty:
' verifica_duplicati then looks for the same province, municipality, aggregate and unit in the
' Access database and calls salva only when no row matches.
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.OleDb
Partial Public Class scheda_ES
    Inherits System.Windows.Forms.Form

#Region "Controllo campi"


    ''' <summary>
    ''' Runs every rule in sequence without stopping at the first failure, so one pass highlights
    ''' all bad fields and gathers all messages. Saving is reached only through the final else
    ''' branch.
    ''' </summary>
    Private Sub celle_gialle()
        ' These are Integer variables, but several get string literals or TextBox text assigned
        ' directly. VB converts them implicitly, so the year and date boxes are expected to hold
        ' digits only.
        Dim n_piani_interrati, anno_progetto, anno_costruzione, anno_interventi As Integer
        Dim diner_int As Integer
        ' Some messages are set only inside conditional branches. An unset String is Nothing, and
        ' VB's = and & treat Nothing like "", so such a message counts as empty in the final test
        ' and adds no text.
        Dim ERR_int, ERR_piani As String
        Dim ERR_fun, ERR_p, ERR_c, ERR_data As String
        Dim data_int1, data_int2, data_int3 As Integer
        Dim ERR_datab, ERR_datac, ERR_dataint As String
        Dim mese_ev_a, mese_ev_b, mese_ev_c, anno_ev_a, anno_ev_b, anno_ev_c As Integer
        Dim ERR_intervento As String
        Dim ERR_isolato, ERR_att, ERR_anno_ev1, ERR_data_ev2, ERR_anno_ev2, ERR_data_ev3, ERR_anno_ev3 As String
        Dim ore, mesi As Integer

        'selezione n° piani totali e interrati
        Integer.TryParse(TXBn_piani.Text, n_piani_interrati)
        ' Maps the four underground-floor radio buttons to 0–3 floors. If none is checked,
        ' diner_int stays 0 and the floor check below is skipped.
        If RBTpiani_in_1.Checked = True Then
            diner_int = "0"
        ElseIf RBTpiani_in_2.Checked = True Then
            diner_int = "1"
        ElseIf RBTpiani_in_3.Checked = True Then
            diner_int = "2"
        ElseIf RBTpiani_in_4.Checked = True Then
            diner_int = "3"
        End If

        'selezione ore e mesi
        If Not Integer.TryParse(TXBore_g.Text, ore) Then ore = Integer.MaxValue
        ' An unparseable or empty hours or months box becomes Integer.MaxValue, so it fails the 24
        ' or 12 limit below. Only text that is exactly "0" skips those checks.
        If Not Integer.TryParse(TXBore_m.Text, mesi) Then mesi = Integer.MaxValue

        'controllo stringa vuota
        If TXBanno_p.Text = "" Then
            ' An empty year becomes 0, which the ordering checks further down read as "not given".
            anno_progetto = "0"
        Else
            anno_progetto = TXBanno_p.Text
        End If

        If TXBanno_c.Text = "" Then
            anno_costruzione = "0"
        Else
            anno_costruzione = TXBanno_c.Text
        End If

        If TXBanno_int.Text = "" Then
            anno_interventi = "0"
        Else
            anno_interventi = TXBanno_int.Text
        End If

        'Controllo campo 7 e campo 13
        If RBTisolato_sì.Checked = True And TXBid_unità.Text <> "999" Then
            ' The two radio buttons and the unit id must agree: isolated means "999", and not
            ' isolated means anything else. With neither button checked, no error is raised.
            LBLpos.BackColor = Color.Chartreuse
            TXBid_unità.BackColor = Color.Chartreuse
            ERR_isolato = vbLf & "- l'identificativo di un'unità strutturale isolata (campo 13) deve essere uguale a '999' (campo 7)"
        ElseIf RBTisolato_no.Checked = True And TXBid_unità.Text = "999" Then
            LBLpos.BackColor = Color.Chartreuse
            TXBid_unità.BackColor = Color.Chartreuse
            ERR_isolato = vbLf & "- l'identificativo '999' (campo 7) deve essere assegnato a un'unità strutturale isolata (campo 13)"
        Else
            ERR_isolato = ""
        End If

        'Controllo piani interrati
        If TXBn_piani.Text <> "0" And diner_int <> "0" Then
            ' n_piani_interrati actually holds the total floor count parsed from TXBn_piani. The
            ' total must be strictly greater than the underground count. With 3 underground
            ' floors, a total of 2 or 3 is flagged and 4 passes. An empty total parses to 0 and is
            ' flagged as soon as any underground floor is chosen.
            If n_piani_interrati < diner_int Then
                TXBn_piani.BackColor = Color.Chartreuse
                LBLint.BackColor = Color.Chartreuse
                ERR_piani = vbLf & "- il numero di piani interrati (campo 19) non può essere uguale o superiore al numero dei piani totali (campo 18)"
            ElseIf n_piani_interrati = diner_int Then
                TXBn_piani.BackColor = Color.Chartreuse
                LBLint.BackColor = Color.Chartreuse
                ERR_piani = vbLf & "- il numero di piani interrati (campo 19) non può essere uguale o superiore al numero dei piani totali (campo 18)"
            Else
                ERR_piani = ""
            End If
        End If

        'controllo indicazione campo 48
        If RBTfun_4.Checked = True And TXBfun_4.Text = "001" Or RBTfun_4.Checked = True And TXBfun_4.Text = "002" Or RBTfun_4.Checked = True And TXBfun_4.Text = "003" Then
            ' And binds tighter than Or, so this flags RBTfun_4 combined with any of the three
            ' codes 001, 002 or 003.
            TXBfun_4.BackColor = Color.Chartreuse
            ERR_fun = vbLf & "- l'identificativo di funzione strategica inserito (campo 48) non può essere uguale a 001, 002 e 003"
        Else
            ERR_fun = ""
        End If

        'controllo anno progettazione (campo 52)
        If TXBanno_p.Text <> "" Then
            ' A year with 1–3 characters is rejected. A 4-character year is rejected only if it is
            ' later than the year of the compilation date in DTPdata. An empty box skips both
            ' tests.
            If TXBanno_p.TextLength < 4 And TXBanno_p.TextLength > 0 Then
                TXBanno_p.BackColor = Color.Chartreuse
                ERR_p = vbLf & "- l'anno di progettazione (campo 52) deve essere indicato con quattro cifre"
            ElseIf TXBanno_p.TextLength = 4 And anno_progetto > DTPdata.Value.Year Then
                TXBanno_p.BackColor = Color.Chartreuse
                ERR_p = vbLf & "- l'anno di progettazione (campo 52) è successivo alla data di compilazione della scheda"
            Else
                ERR_p = ""
            End If
        End If

        'controllo anno fine costruzione (campo 53)
        If TXBanno_c.Text <> "" Then
            If TXBanno_c.TextLength < 4 And TXBanno_c.TextLength > 0 Then
                TXBanno_c.BackColor = Color.Chartreuse
                ERR_c = vbLf & "- l'anno di fine costruzione (campo 53) deve essere indicato con quattro cifre"
            ElseIf TXBanno_c.TextLength = 4 And anno_costruzione > DTPdata.Value.Year Then
                TXBanno_c.BackColor = Color.Chartreuse
                ERR_c = vbLf & "- l'anno di fine costruzione (campo 53) è successivo alla data di compilazione della scheda"
            Else
                ERR_c = ""
            End If
        End If

        'controllo successione anni di progetto e costruzione
        If anno_progetto <> "0" And anno_costruzione <> "0" Then
            ' Runs only when both years are given. For example, design 1975 with construction 1970
            ' is flagged, while equal years pass.
            If anno_progetto > anno_costruzione Then
                ERR_data = vbLf & "- l'anno di progettazione (campo 52) è successivo all'anno di fine costruzione (campo 53)"
                TXBanno_p.BackColor = Color.Chartreuse
                TXBanno_c.BackColor = Color.Chartreuse
            Else
                ERR_data = ""
            End If
        End If

        'controllo ore al campo 55
        If TXBore_g.Text <> "0" Then
            ' An empty hours box reaches this test as Integer.MaxValue and is therefore flagged.
            ' The months test below behaves the same way with a limit of 12.
            If ore > 24 Then
                ERR_datac = vbLf & "- il valore massimo consentito è pari a 24 (campo 55)"
                TXBore_g.BackColor = Color.Chartreuse
            Else
                ERR_datac = ""
            End If
        End If

        'controllo mesi al campo 56
        If TXBore_m.Text <> "0" Then
            If mesi > 12 Then
                ERR_dataint = vbLf & "- il valore massimo consentito è pari a 12 (campo 56)"
                TXBore_m.BackColor = Color.Chartreuse
            Else
                ERR_dataint = ""
            End If
        End If

        'controllo anno esecuzione interventi(campo 58)
        If RBTinterv_sì.Checked = True And TXBanno_int.Text <> "" And TXBanno_int.TextLength < 4 And TXBanno_int.TextLength > 0 Then
            ' Checked only when interventions are marked as done. The year must have four digits
            ' and must not be later than the compilation year.
            TXBanno_int.BackColor = Color.Chartreuse
            ERR_intervento = vbLf & "- l'anno di esecuzione degli interventi strutturali (campo 58) deve essere indicato con quattro cifre"
        ElseIf RBTinterv_sì.Checked = True And TXBanno_int.Text <> "" And TXBanno_int.TextLength = 4 And anno_interventi > DTPdata.Value.Year Then
            TXBanno_int.BackColor = Color.Chartreuse
            ERR_intervento = vbLf & "- l'anno di esecuzione degli interventi strutturali (campo 58) è successivo alla data di compilazione della scheda"
        Else
            ERR_intervento = ""
        End If

        'controllo successione anni di progetto, costruzione e intervento
        If anno_progetto <> "0" And anno_costruzione <> "0" And anno_interventi <> "0" And TXBanno_int.TextLength = 4 And anno_interventi < DTPdata.Value.Year Then
            ' The ordering of design, construction and intervention is checked only when all three
            ' years are given and the intervention year is strictly before the compilation year.
            ' An intervention in the current year skips this whole block. This branch fires for
            ' design 1980, construction 1975, intervention 1990.
            If anno_progetto > anno_costruzione And anno_costruzione < anno_interventi Then
                ERR_int = vbLf & "- l'anno di progettazione (campo 52) è successivo all'anno di fine costruzione (campo 53)"
                TXBanno_p.BackColor = Color.Chartreuse
                TXBanno_c.BackColor = Color.Chartreuse
                TXBanno_int.BackColor = Color.Chartreuse
            ElseIf anno_progetto <= anno_costruzione And anno_costruzione > anno_interventi Then
                ERR_int = vbLf & "- l'anno relativo agli interventi (campo 58) è precedente all'anno di fine costruzione (campo 53)"
                TXBanno_c.BackColor = Color.Chartreuse
                TXBanno_int.BackColor = Color.Chartreuse
            ElseIf anno_progetto > anno_costruzione And anno_costruzione < anno_interventi And anno_progetto < anno_interventi Then
                ERR_int = vbLf & "- i dati inseriti nei campi 52, 53 e 58 non sono corretti"
                TXBanno_int.BackColor = Color.Chartreuse
                TXBanno_c.BackColor = Color.Chartreuse
                TXBanno_p.BackColor = Color.Chartreuse
            ElseIf anno_progetto > anno_costruzione And anno_costruzione > anno_interventi Then
                ERR_int = vbLf & "- i dati inseriti nei campi 52, 53 e 58 non sono corretti"
                TXBanno_p.BackColor = Color.Chartreuse
                TXBanno_c.BackColor = Color.Chartreuse
                TXBanno_int.BackColor = Color.Chartreuse
            Else
                ERR_int = ""
            End If
        ElseIf anno_progetto <> "0" And anno_costruzione = "0" And anno_interventi <> "0" And TXBanno_int.TextLength = 4 And anno_interventi < DTPdata.Value.Year Then
            ' With no construction year, the design year is compared directly with the
            ' intervention year. This only raises an "Attenzione" message, but that message still
            ' blocks saving like any other.
            If anno_progetto > anno_interventi Then
                ERR_att = vbLf & "Attenzione: l'anno di progettazione (campo 52) è successivo all'anno relativo agli interventi (campo 58)"
                TXBanno_p.BackColor = Color.Chartreuse
                TXBanno_int.BackColor = Color.Chartreuse
            Else
                ERR_att = ""
            End If
        ElseIf anno_progetto = "0" And anno_costruzione <> "0" And anno_interventi <> "0" And TXBanno_int.TextLength = 4 And anno_interventi < DTPdata.Value.Year Then
            ' With no design year, the construction year is compared with the intervention year
            ' instead.
            If anno_costruzione > anno_interventi Then
                ERR_att = vbLf & "Attenzione: l'anno di fine costruzione (campo 53) è successivo all'anno relativo agli interventi (campo 58)"
                TXBanno_c.BackColor = Color.Chartreuse
                TXBanno_int.BackColor = Color.Chartreuse
            Else
                ERR_att = ""
            End If
        End If

        'controllo giorno primo evento al campo 67
        If TXBdata_a1.Text = "" Then
            ' The variables named mese_ev_a/b/c hold the day, month and year of the first event.
            ' An empty day becomes 0, which the range test below rejects.
            mese_ev_a = "0"
        Else
            mese_ev_a = TXBdata_a1.Text
        End If

        'controllo mese primo evento al campo 67
        If TXBdata_a2.Text = "" Then
            mese_ev_b = "0"
        Else
            mese_ev_b = TXBdata_a2.Text
        End If

        'controllo anno primo evento al campo 67
        If TXBdata_a3.Text = "" Then
            mese_ev_c = "0"
        Else
            mese_ev_c = TXBdata_a3.Text
        End If


        'controllo campo 67 data evento
        If TXBdata_a1.Text <> "00" Or TXBdata_a2.Text <> "00" Or TXBdata_a3.Text <> "0000" Then
            ' The whole date check is skipped only when the three boxes read exactly "00", "00"
            ' and "0000", the no-event value. Otherwise the day must be 1–31 and the month 1–12,
            ' tested in that order, and only the first failing branch applies.
            If mese_ev_a > 31 Or mese_ev_a = 0 Then
                ERR_datab = vbLf & "- la data inserita al campo 67"
                TXBdata_a1.BackColor = Color.Chartreuse
                TXBdata_a2.BackColor = Color.Chartreuse
                TXBdata_a3.BackColor = Color.Chartreuse
            ElseIf mese_ev_b > 12 Or mese_ev_b = 0 Then
                ERR_datab = vbLf & "- la data inserita al campo 67"
                TXBdata_a1.BackColor = Color.Chartreuse
                TXBdata_a2.BackColor = Color.Chartreuse
                TXBdata_a3.BackColor = Color.Chartreuse
            ElseIf TXBdata_a3.TextLength = 4 And mese_ev_c < DTPdata.Value.Year Then
                ' The event year is compared with the construction year when one is given,
                ' otherwise with the design year. If both are 0, nothing can be earlier. An empty
                ' or shorter event year is flagged by the next branch, as the date could not be cut
                ' into day, month and year when the sheet is reopened or printed.
                If anno_costruzione = "0" Then
                    ' For example, event year 1950 with construction 1960 is flagged. Event year
                    ' 1965 passes.
                    If mese_ev_c < anno_progetto Then
                        ERR_anno_ev1 = vbLf & "- l'anno dell'evento subito (campo 67) è precedente alla data di progettazione"
                        TXBdata_a1.BackColor = Color.Chartreuse
                        TXBdata_a2.BackColor = Color.Chartreuse
                        TXBdata_a3.BackColor = Color.Chartreuse
                    End If
                ElseIf anno_costruzione <> "0" Then
                    If mese_ev_c < anno_costruzione Then
                        ERR_anno_ev1 = vbLf & "- l'anno dell'evento subito (campo 67) è precedente alla data di fine costruzione"
                        TXBdata_a1.BackColor = Color.Chartreuse
                        TXBdata_a2.BackColor = Color.Chartreuse
                        TXBdata_a3.BackColor = Color.Chartreuse
                    End If
                End If
            ElseIf TXBdata_a3.TextLength < 4 Then
                ERR_datab = vbLf & "- la data inserita al campo 67"
                TXBdata_a1.BackColor = Color.Chartreuse
                TXBdata_a2.BackColor = Color.Chartreuse
                TXBdata_a3.BackColor = Color.Chartreuse
            ElseIf mese_ev_c > DTPdata.Value.Year Then
                ' A 4-digit year equal to the compilation year matches none of these branches and
                ' passes. A later year is flagged here.
                ERR_datab = vbLf & "- la data inserita al campo 67"
                TXBdata_a1.BackColor = Color.Chartreuse
                TXBdata_a2.BackColor = Color.Chartreuse
                TXBdata_a3.BackColor = Color.Chartreuse
            End If
        End If

        'controllo giorno secondo evento (campo 70)
        If TXBdata_b1.Text = "" Then
            anno_ev_a = "0"
        Else
            anno_ev_a = TXBdata_b1.Text
        End If

        'controllo mese secondo evento (campo 70)
        If TXBdata_b2.Text = "" Then
            anno_ev_b = "0"
        Else
            anno_ev_b = TXBdata_b2.Text
        End If

        'controllo anno secondo evento (campo 70)
        If TXBdata_b3.Text = "" Then
            anno_ev_c = "0"
        Else
            anno_ev_c = TXBdata_b3.Text
        End If

        'controllo secondo evento subito (campo 70)
        If TXBdata_b1.Text <> "00" Or TXBdata_b2.Text <> "00" Or TXBdata_b3.Text <> "0000" Then
            ' The same rules as for campo 67, applied to the second event. Here anno_ev_a/b/c hold
            ' its day, month and year.
            If anno_ev_a > 31 Or anno_ev_a = 0 Then
                ERR_data_ev2 = vbLf & "- la data inserita al campo 70"
                TXBdata_b1.BackColor = Color.Chartreuse
                TXBdata_b2.BackColor = Color.Chartreuse
                TXBdata_b3.BackColor = Color.Chartreuse
            ElseIf anno_ev_b > 12 Or anno_ev_b = 0 Then
                ERR_data_ev2 = vbLf & "- la data inserita al campo 70"
                TXBdata_b1.BackColor = Color.Chartreuse
                TXBdata_b2.BackColor = Color.Chartreuse
                TXBdata_b3.BackColor = Color.Chartreuse
            ElseIf TXBdata_b3.TextLength = 4 And anno_ev_c < DTPdata.Value.Year Then
                If anno_costruzione = "0" Then
                    If anno_ev_c < anno_progetto Then
                        ERR_anno_ev2 = vbLf & "- l'anno dell'evento subito (campo 70) è precedente alla data di progettazione"
                        TXBdata_b1.BackColor = Color.Chartreuse
                        TXBdata_b2.BackColor = Color.Chartreuse
                        TXBdata_b3.BackColor = Color.Chartreuse
                    End If
                ElseIf anno_costruzione <> "0" Then
                    If anno_ev_c < anno_costruzione Then
                        ERR_anno_ev2 = vbLf & "- l'anno dell'evento subito (campo 70) è precedente alla data di fine costruzione"
                        TXBdata_b1.BackColor = Color.Chartreuse
                        TXBdata_b2.BackColor = Color.Chartreuse
                        TXBdata_b3.BackColor = Color.Chartreuse
                    End If
                End If
            ElseIf TXBdata_b3.TextLength < 4 Then
                ERR_data_ev2 = vbLf & "- la data inserita al campo 70"
                TXBdata_b1.BackColor = Color.Chartreuse
                TXBdata_b2.BackColor = Color.Chartreuse
                TXBdata_b3.BackColor = Color.Chartreuse
            ElseIf anno_ev_c > DTPdata.Value.Year Then
                ERR_data_ev2 = vbLf & "- la data inserita al campo 70"
                TXBdata_b1.BackColor = Color.Chartreuse
                TXBdata_b2.BackColor = Color.Chartreuse
                TXBdata_b3.BackColor = Color.Chartreuse
            End If
        End If

        'controllo giorno terzo evento (campo 73)
        If TXBdata_c1.Text = "" Then
            data_int1 = "0"
        Else
            data_int1 = TXBdata_c1.Text
        End If

        'controllo mese terzo evento (campo 73)
        If TXBdata_c2.Text = "" Then
            data_int2 = "0"
        Else
            data_int2 = TXBdata_c2.Text
        End If

        'controllo anno terzo evento (campo 73)
        If TXBdata_c3.Text = "" Then
            data_int3 = "0"
        Else
            data_int3 = TXBdata_c3.Text
        End If

        'controllo terzo evento subito(campo 73)
        If TXBdata_c1.Text <> "00" Or TXBdata_c2.Text <> "00" Or TXBdata_c3.Text <> "0000" Then
            ' The same rules again for the third event, with data_int1/2/3 as its day, month and
            ' year.
            If data_int1 > 31 Or data_int1 = 0 Then
                ERR_data_ev3 = vbLf & "- la data inserita al campo 73"
                TXBdata_c1.BackColor = Color.Chartreuse
                TXBdata_c2.BackColor = Color.Chartreuse
                TXBdata_c3.BackColor = Color.Chartreuse
            ElseIf data_int2 > 12 Or data_int2 = 0 Then
                ERR_data_ev3 = vbLf & "- la data inserita al campo 73"
                TXBdata_c1.BackColor = Color.Chartreuse
                TXBdata_c2.BackColor = Color.Chartreuse
                TXBdata_c3.BackColor = Color.Chartreuse
            ElseIf TXBdata_c3.TextLength = 4 And data_int3 < DTPdata.Value.Year Then
                If anno_costruzione = "0" Then
                    If data_int3 < anno_progetto Then
                        ERR_anno_ev3 = vbLf & "- l'anno dell'evento subito (campo 73) è precedente alla data di progettazione"
                        TXBdata_c1.BackColor = Color.Chartreuse
                        TXBdata_c2.BackColor = Color.Chartreuse
                        TXBdata_c3.BackColor = Color.Chartreuse
                    End If
                ElseIf anno_costruzione <> "0" Then
                    If data_int3 < anno_costruzione Then
                        ERR_anno_ev3 = vbLf & "- l'anno dell'evento subito (campo 73) è precedente alla data di fine costruzione"
                        TXBdata_c1.BackColor = Color.Chartreuse
                        TXBdata_c2.BackColor = Color.Chartreuse
                        TXBdata_c3.BackColor = Color.Chartreuse
                    End If
                End If
            ElseIf TXBdata_c3.TextLength < 4 Then
                ERR_data_ev3 = vbLf & "- la data inserita al campo 73"
                TXBdata_c1.BackColor = Color.Chartreuse
                TXBdata_c2.BackColor = Color.Chartreuse
                TXBdata_c3.BackColor = Color.Chartreuse
            ElseIf data_int3 > DTPdata.Value.Year Then
                ERR_data_ev3 = vbLf & "- la data inserita al campo 73"
                TXBdata_c1.BackColor = Color.Chartreuse
                TXBdata_c2.BackColor = Color.Chartreuse
                TXBdata_c3.BackColor = Color.Chartreuse
            End If
        End If

        'messaggio di errore
        If ERR_isolato <> "" Or ERR_piani <> "" Or ERR_fun <> "" Or ERR_p <> "" Or ERR_c <> "" Or ERR_data <> "" Or ERR_datac <> "" Or ERR_dataint <> "" Or ERR_intervento <> "" Or ERR_int <> "" Or ERR_att <> "" Or ERR_datab <> "" Or ERR_anno_ev1 <> "" Or ERR_data_ev2 <> "" Or ERR_anno_ev2 <> "" Or ERR_data_ev3 <> "" Or ERR_anno_ev3 <> "" Then
            ' Messages are concatenated in a fixed order, and each one starts with its own line
            ' feed. The dialog offers only OK, so the user must correct the fields and run the
            ' checks again.
            MessageBox.Show("Per poter salvare i dati, è necessario verificare i campi evidenziati:" & vbLf & ERR_isolato & ERR_piani & ERR_fun & ERR_p & ERR_c & ERR_data & ERR_datac & ERR_dataint & ERR_intervento & ERR_int & ERR_att & ERR_datab & ERR_anno_ev1 & ERR_data_ev2 & ERR_anno_ev2 & ERR_data_ev3 & ERR_anno_ev3, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            ' Reached only when every message is empty.
            controllo_ID()
        End If

    End Sub
#End Region

#Region "Controllo codice identificativo"
    ''' <summary>
    ''' An empty TXBid_es means the sheet has no identifier yet and follows the
    ''' duplicate-check-then-save path. A filled one runs codiceID_mod before confronto_ID.
    ''' </summary>
    Private Sub controllo_ID()
        If TXBid_es.Text = "" Then
            verifica_duplicati()
        Else
            codiceID_mod()
            confronto_ID()
        End If
    End Sub


    ''' <summary>
    ''' Saves a new sheet only if no stored sheet has the same province, municipality, aggregate and
    ''' unit codes.
    ''' </summary>
    Private Sub verifica_duplicati()

        Dim ConString As String
        Dim CmD As OleDb.OleDbCommand
        Dim Cnn As OleDb.OleDbConnection
        Dim i As OleDb.OleDbDataReader
        Dim projectdir As String = Application.StartupPath

        ' The Access database file CLE_db.MDB is expected in the application's startup folder and
        ' is opened with the Jet 4.0 OLE DB provider.
        Dim ssql As String = "data source=" & projectdir & "\CLE_db.MDB;"

        ConString = "Provider=Microsoft.Jet.OLEDB.4.0;" & ssql & "Persist Security Info=False"


        sSQL1 = "SELECT cod_prov,cod_com,ID_aggr,ID_unit FROM scheda_ES WHERE cod_prov= ? And cod_com = ? And ID_aggr = ? And ID_unit = ?"

        Cnn = New OleDb.OleDbConnection(ConString)
        CmD = New OleDb.OleDbCommand(sSQL1, Cnn)
        ' OLE DB binds "?" placeholders by position, not by name, so these four AddWithValue calls
        ' must stay in the same order as the placeholders in sSQL1.
        CmD.Parameters.AddWithValue("?", TXBistat2.Text)
        CmD.Parameters.AddWithValue("?", TXBistat3.Text)
        ' The aggregate id is stored as the two aggregate boxes joined together, for example
        ' "0012" and "3" become "00123".
        CmD.Parameters.AddWithValue("?", TXBid_aggreg.Text & TXBid_aggreg_2.Text)
        CmD.Parameters.AddWithValue("?", TXBid_unità.Text)

        Try
            Cnn.Open()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' If Open failed, its message has already been shown and the state is not Open, so neither
        ' the query nor the save runs.
        If Cnn.State = ConnectionState.Open Then
            Try
                i = CmD.ExecuteReader
                ' One matching row is enough to block the save. Whichever dialog button is
                ' pressed, nothing more happens here.
                If i.Read Then
                    MessageBox.Show("La scheda è già presente nel database", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Else
                    ' salva runs inside this Try, so an exception raised while saving is also
                    ' caught and shown as a message box.
                    salva()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        ' Runs on both the success and the failure path. Closing a connection that never opened
        ' raises no error.
        Cnn.Close()
    End Sub

    Private Sub codiceID()
        ' Builds the identifier by plain concatenation of province, municipality, both aggregate
        ' parts and unit. For example "058", "091", "0012", "3" and "005" give "0580910012 3005"
        ' without the space, that is "05809100123005". No separators are added, so the field
        ' widths must stay fixed for the parts to be recoverable.
        TXBid_es.Text = TXBistat2.Text & TXBistat3.Text & TXBid_aggreg.Text & TXBid_aggreg_2.Text & TXBid_unità.Text

    End Sub
#End Region
End Class
