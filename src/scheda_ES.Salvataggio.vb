' Saves the sheet shown on the form to the scheda_ES table of an Access database, either as a new
' row (salva) or over a saved one (confronto_ID). Both paths ask the user to confirm, call
' accessi, and then write the row. The salvata flag connects them: compila clears it at the start
' and sets it only after its statement runs. Callers read it before they print (invia_stampa),
' enable the print button or report success. confronto_ID rebuilds the ID with codiceID_mod and
' compares it with the saved one to choose between modifica and modifica_2.
Partial Public Class scheda_ES
    Inherits System.Windows.Forms.Form

    ''' <summary>True once compila has written its row.</summary>
    Private salvata As Boolean

    '********Forma codice identificativo modifica (richiamo routine sub apposita)*******
    Private Sub codiceID_mod()
        ' Builds the ID by plain string concatenation of the province and municipality codes, both
        ' aggregate boxes and the unit box, with no separators and without the region code; for
        ' example "05", "012", "4", "7", "2" give "05012472".
        TXBid_es_m.Text = TXBistat2.Text + TXBistat3.Text + TXBid_aggreg.Text + TXBid_aggreg_2.Text + TXBid_unità.Text
    End Sub

    ''' <summary>
    ''' Compares the saved ID in TXBid_es with the one codiceID_mod left in TXBid_es_m, so
    ''' codiceID_mod must run first; the two branches differ only in calling modifica or modifica_2.
    ''' </summary>
    Private Sub confronto_ID()
        'verifica modifica del codice ID solo relativamente all'unità strutturale
        If TXBid_es.Text = TXBid_es_m.Text Then
            ' Cancel leaves the form and database as they are; nothing after the confirmation
            ' runs.
            If MessageBox.Show("Modificare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.OK Then
                'ricerca dell'ultimo id inserito e assegnazione al testo (a-field) della maschera dati
                accessi()
                modifica()
                ' salvata holds what the last compila run left; if it is False, nothing is
                ' printed, the print button stays as it was and no success message appears.
                If Not salvata Then Exit Sub
                invia_stampa()
                ' The print button is enabled only after a save that reached the database.
                BTTstampa.Enabled = True
                'MSG di avvenuto salvataggio in base all'indicazione dello stato del record (completo / incompleto)
                If TXBcheck.Text = "ok" Then
                    MessageBox.Show("I dati modificati sono stati salvati correttamente." + Chr(10) + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("I dati inseriti sono stati salvati correttamente." + Chr(10) + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        ElseIf TXBid_es.Text <> TXBid_es_m.Text Then
            'ricerca dell'ultimo id inserito e assegnazione al testo (a-field) della maschera dati
            If MessageBox.Show("Modificare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.OK Then
                accessi()
                ' Reached when the rebuilt ID differs from the saved one.
                modifica_2()
                If Not salvata Then Exit Sub
                invia_stampa()
                BTTstampa.Enabled = True
                'MSG di avvenuto salvataggio in base all'indicazione dello stato del record (completo / incompleto)
                If TXBcheck.Text = "ok" Then
                    MessageBox.Show("I dati modificati sono stati salvati correttamente." + Chr(10) + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("I dati inseriti sono stati salvati correttamente." + Chr(10) + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        End If
    End Sub

    '*********INSERIMENTO DATI SCHEDA**********
    Private Sub salva()
        ' Creates a new row. The order is fixed: accessi, then codiceID, then compila, which reads
        ' TXBid_es into the ID_ES column.
        If MessageBox.Show("Salvare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.OK Then
            'ricerca dell'ultimo id inserito e assegnazione al testo (a-field) della maschera dati
            accessi()
            codiceID()
            Try
                ' Conversion errors from compila's text-to-number and text-to-date steps are not
                ' caught inside compila; they land here, and salvata is already False by then.
                compila()
            Catch myerror As Exception
                MessageBox.Show(myerror.Message)
            End Try
            ' A failed open, a failed INSERT and a conversion error all end here with salvata
            ' False.
            If Not salvata Then
                ' No row was written, so the sheet stays new.
                TXBid_es.Text = ""
                Exit Sub
            End If
            invia_stampa()
            'MSG di avvenuto salvataggio in base all'indicazione dello stato del record (completo / incompleto)
            If TXBcheck.Text = "ok" Then
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + Chr(10) + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show("I dati inseriti sono stati salvati correttamente." + Chr(10) + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
            ' The string "True" is converted to the Boolean True on assignment.
            BTTstampa.Enabled = "True"
        End If
    End Sub

    ''' <summary>
    ''' Writes a new row in scheda_ES from the controls and from the class fields, or, given the
    ''' ID of a saved row (modifica, modifica_2), writes the same values over that row. Every
    ''' text-to-number conversion happens before the connection is opened, so a failing box stops
    ''' the routine and leaves the database untouched.
    ''' </summary>
    Private Sub compila(Optional ByVal ID_riga As String = Nothing)
        '*******DICHIARAZIONE VARIABILI SCHEDA**********
        Dim data_es As Date
        ' Cleared before any conversion, so a run that throws or fails reports as not saved.
        salvata = False

        '*****ASSEGNAZIONE VARIABILI
        data_es = DTPdata.Text
        Dim reg As String = CMBregione.Text
        Dim cod_reg As String = TXBistat1.Text
        Dim prov As String = CMBprovincia.Text
        Dim cod_prov As String = TXBistat2.Text
        Dim com As String = CMBcomune.Text
        Dim cod_com As String = TXBistat3.Text
        Dim local As String = CMBlocalità.Text
        Dim cod_local As String = TXBistat4.Text
        Dim sez As String = TXBsezione.Text
        ' The two aggregate boxes go into the single ID_aggr column as one string.
        Dim ID_aggr As String = TXBid_aggreg.Text + TXBid_aggreg_2.Text
        Dim ID_unit As String = TXBid_unità.Text
        Dim ID_area As String = TXBid_area.Text
        Dim ID_infra_a As String = TXBid_infra_a.Text
        Dim ID_infra_b As String = TXBid_infra_b.Text
        Dim ID_infra_c As String = TXBid_infra_c.Text
        Dim ID_infra_d As String = TXBid_infra_d.Text
        Dim indirizzo As String = TXBindirizzo.Text
        Dim civico As String = TXBcivico.Text
        Dim den As String = TXBden.Text
        Dim i_statoint, i_statoext, i_n_piani, i_alt_totale, i_superf As Integer
        Dim i_pubb, i_priv, i_ubi5, i_ubi4, i_local1, i_local2, i_local3 As Integer
        Dim i_eme, i_eme2, i_eme3, i_eme4, i_eme5, i_eme6 As Integer
        Dim i_inst, i_inst2, i_inst3, i_inst4, i_inst5 As Integer
        Dim i_interv1, i_interv2, i_interv3, i_interv4, i_interv5, i_interv6, i_interv7 As Integer
        If RBTisolato_sì.Checked = True Then
            ' The string literal is converted to Integer: -1 for yes, 0 otherwise.
            i_statoint = "-1"
        Else
            i_statoint = "0"
        End If
        ' 0 stands for no position chosen.
        If RBTposizio_1.Checked = True Then
            i_statoext = "1"
        ElseIf RBTposizio_2.Checked = True Then
            i_statoext = "2"
        ElseIf RBTposizio_3.Checked = True Then
            i_statoext = "3"
        Else
            i_statoext = "0"
        End If
        If RBTspec_sì.Checked = True Then
            ' spec and specialis are class fields, not locals, so the values set here stay on the
            ' form object after compila ends; they are read again when valori is built.
            spec = "-1"
        Else
            spec = "0"
        End If
        If RBTspecialis_1.Checked = True Then
            specialis = "1"
        ElseIf RBTspecialis_2.Checked = True Then
            specialis = "2"
        ElseIf RBTspecialis_3.Checked = True Then
            specialis = "3"
        ElseIf RBTspecialis_4.Checked = True Then
            specialis = "4"
        Else
            specialis = "0"
        End If
        ' Empty or non-numeric text raises InvalidCastException here, and the callers show its
        ' message. Text with decimals is rounded to the nearest whole number, halves to even,
        ' so 2.5 gives 2.
        i_n_piani = TXBn_piani.Text
        i_alt_totale = TXBaltezza_tot.Text
        i_superf = TXBsuperf.Text
        ' CheckState converts to its enum value: 0 unchecked, 1 checked, 2 indeterminate.
        i_pubb = CKBpubb.CheckState
        i_priv = CKBpriv.CheckState
        i_ubi4 = CKBubi_1.CheckState
        i_ubi5 = CKBubi_2.CheckState
        i_inst = CKBinst_1.CheckState
        i_inst2 = CKBinst_2.CheckState
        i_inst3 = CKBinst_3.CheckState
        i_inst4 = CKBinst_4.CheckState
        i_inst5 = CKBinst_5.CheckState
        i_local1 = CKBlocal_1.CheckState
        i_local2 = CKBlocal_2.CheckState
        i_local3 = CKBlocal_3.CheckState
        ' If none of the four radio buttons is checked, frana stays Nothing and is later sent as
        ' an empty string.
        Dim frana As String
        If RBTfun_1.Checked = True Then
            frana = TXBfun_1.Text
        ElseIf RBTfun_2.Checked = True Then
            frana = TXBfun_2.Text
        ElseIf RBTfun_3.Checked = True Then
            frana = TXBfun_3.Text
        ElseIf RBTfun_4.Checked = True Then
            frana = TXBfun_4.Text
        End If
        i_eme = CKBeme_1.CheckState
        i_eme2 = CKBeme_2.CheckState
        i_eme3 = CKBeme_3.CheckState
        i_eme4 = CKBeme_4.CheckState
        i_eme5 = CKBeme_5.CheckState
        i_eme6 = CKBeme_6.CheckState
        Dim d_mod_att As String = CMBuso_1.Text
        Dim d_mod_orig As String = CMBuso_2.Text
        Dim d_prog As String = TXBanno_p.Text
        Dim d_costr As String = TXBanno_c.Text
        ' These three boxes throw on empty or non-numeric text in the same way as the floor count
        ' above.
        Dim i_persone As Integer = TXBpersone.Text
        Dim i_order As Integer = TXBore_g.Text
        Dim i_omini As Integer = TXBore_m.Text
        Dim d_inter As String = TXBanno_int.Text
        i_interv1 = CKBinterv_1.CheckState
        i_interv2 = CKBinterv_2.CheckState
        i_interv3 = CKBinterv_3.CheckState
        i_interv4 = CKBinterv_4.CheckState
        i_interv5 = CKBinterv_5.CheckState
        i_interv6 = CKBinterv_6.CheckState
        i_interv7 = CKBinterv_7.CheckState
        Dim b_eve1 As String = CMBevento_1.Text
        ' The day, month and year boxes are joined with slashes; if all three are empty, the value
        ' is "//".
        Dim b_data_eve1 As String = TXBdata_a1.Text + "/" + TXBdata_a2.Text + "/" + TXBdata_a3.Text
        Dim b_tipo1 As String = CMBtipo_1.Text
        Dim b_eve2 As String = CMBevento_2.Text
        Dim b_data_eve2 As String = TXBdata_b1.Text + "/" + TXBdata_b2.Text + "/" + TXBdata_b3.Text
        Dim b_tipo2 As String = CMBtipo_2.Text
        Dim b_eve3 As String = CMBevento_3.Text
        Dim b_data_eve3 As String = TXBdata_c1.Text + "/" + TXBdata_c2.Text + "/" + TXBdata_c3.Text
        Dim b_tipo3 As String = CMBtipo_3.Text
        Dim ID_es As String = TXBid_es.Text
        Dim b_test As String = TXBcheck.Text
        ' The database file is CLE_db.MDB in the application's startup folder, opened through the
        ' Jet 4.0 OLE DB provider.
        Dim data_link As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim db_link As String = "Provider=Microsoft.Jet.OLEDB.4.0;" + data_link + "Persist Security Info=False"
        '****inserimento dati *******
        Dim valori As String() = {CStr(data_es), Trim(reg), cod_reg, Trim(prov), cod_prov, Trim(com), cod_com, Trim(local), cod_local, sez, ID_aggr, ID_unit, ID_area, ID_infra_a, ID_infra_b, ID_infra_c, ID_infra_d, Trim(indirizzo), civico, Trim(den), _
                                  CStr(i_statoint), CStr(i_statoext), CStr(fronte), CStr(spec), CStr(specialis), CStr(i_n_piani), CStr(n_interr), CStr(alt_piano), CStr(i_alt_totale), CStr(volume), CStr(i_superf), CStr(strutt_ver), CStr(tipo_mur), CStr(cordoli), CStr(pilastri), CStr(pilotis), CStr(soprael), CStr(danno), CStr(stato_man), _
                                  CStr(i_pubb), CStr(i_priv), CStr(morfologia), CStr(i_ubi4), CStr(i_ubi5), CStr(zona), CStr(i_inst), CStr(i_inst2), CStr(i_inst3), CStr(i_inst4), CStr(i_inst5), CStr(i_local1), CStr(i_local2), CStr(i_local3), CStr(pai), CStr(alluvio), frana, _
                                  CStr(i_eme), CStr(i_eme2), CStr(i_eme3), CStr(i_eme4), CStr(i_eme5), CStr(i_eme6), d_mod_att, d_mod_orig, d_prog, d_costr, CStr(i_persone), CStr(i_order), CStr(i_omini), CStr(interventi), d_inter, _
                                  CStr(i_interv1), CStr(i_interv2), CStr(i_interv3), CStr(i_interv4), CStr(i_interv5), CStr(i_interv6), CStr(i_interv7), _
                                  b_eve1, b_data_eve1, b_tipo1, b_eve2, b_data_eve2, b_tipo2, b_eve3, b_data_eve3, b_tipo3, CStr(verifica), ID_es, b_test}
        ' The number of ? placeholders comes from valori.Length. OleDb binds ? by position and not
        ' by name, so the order of valori alone decides which value goes into which column; sSQL1
        ' is a class field and keeps the last statement built.
        sSQL1 = ("INSERT into scheda_ES (data_es,regione,cod_reg,provincia,cod_prov,comune,cod_com,località,cod_local,sezione,ID_aggr,ID_unit,ID_area,ID_infra_a,ID_infra_b,ID_infra_c,ID_infra_d,indirizzo,civico,denom,isolato,posizio,fronte,spec,specialis,n_piani,n_interr,alt_piano,alt_totale,vol_unico,superf_m,strutt_ver,tipo_mur,cord_cat,pilastri,pilotis,sopraelev,danno,stato_man,pr_pubb,pr_priv,morf,ubic_sotto,ubic_sopra,zona_ms,inst_fran,inst_liq,inst_fag,inst_ced,inst_cav,frana_ar,frana_mon,frana_val,pai,alluvio,ID_edif,emerg_1,emerg_2,emerg_3,emerg_4,emerg_5,emerg_6,uso_orig,uso_att,anno_prog,anno_cost,esp_pers,esp_ore,esp_mes,interv,interv_ann,interv_1,interv_2,interv_3,interv_4,interv_5,interv_6,interv_7,evento_1,data_ev_1,tipo_1,evento_2,data_ev_2,tipo_2,evento_3,data_ev_3,tipo_3,verif_sism,ID_ES,test)" _
                     & " VALUES (" & String.Join(",", Enumerable.Repeat("?", valori.Length)) & ")")
        If ID_riga IsNot Nothing Then
            ' The same column list as an UPDATE of the row whose ID_ES is ID_riga.
            Dim colonne As String = sSQL1.Substring(sSQL1.IndexOf("(") + 1, sSQL1.IndexOf(")") - sSQL1.IndexOf("(") - 1)
            sSQL1 = "UPDATE scheda_ES SET " & colonne.Replace(",", " = ?,") & " = ? WHERE ID_ES = ?"
            ' The row ID goes last so that it binds to the ? in WHERE. ID_ES also appears in the
            ' SET list, where it takes TXBid_es.Text.
            valori = valori.Concat({ID_riga}).ToArray()
        End If

        Dim db As OleDb.OleDbConnection = New OleDb.OleDbConnection(db_link)
        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(sSQL1, db)
        For Each valore As String In valori
            ' Every value is added as a string, and Nothing becomes an empty string. The database
            ' side converts each string to its column's type.
            cmd.Parameters.AddWithValue("?", If(valore, ""))
        Next
        Try
            ' An open failure shows its message and does not stop the routine; the state check
            ' below then skips the write.
            db.Open()
        Catch myerror As Exception
            MessageBox.Show(myerror.Message)
        End Try
        If db.State = ConnectionState.Open Then
            'esecuzione inserimento introdotto in SQL1
            Try
                cmd.ExecuteNonQuery()
                ' Set whenever the statement runs without an error. The returned row count is not
                ' checked, so an UPDATE that matches no row also counts as saved.
                salvata = True
            Catch myerror As Exception
                MessageBox.Show(myerror.Message)
            End Try
        End If
        ' Reached on every path after the command is built, including when the connection never
        ' opened.
        db.Close()

    End Sub

End Class
