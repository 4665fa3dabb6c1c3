''' <summary>The ES list (Edifici_strategici) and the ES sheet (scheda_ES).</summary>
Public Class ESTest
    Implements IDisposable

    ''' <summary>
    ''' Folder where the tests expect each sheet's PDF, named "ES_" plus the sheet ID plus ".pdf".
    ''' </summary>
    Private ReadOnly archivio As String = Path.Combine(Application.StartupPath, "stampe", "CLE_057002", "archivio_ES")
    ''' <summary>
    ''' ID the tests expect after saving with aggregate "0000000001" and unit "001". The test that
    ''' changes the unit to "002" shows that only the last digit changes.
    ''' </summary>
    Private Const ID_1 As String = "057002000000000100001"

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test starts with a fresh database and
    ''' CLE. The queued OK answers a dialog that comes up before the ES list is activated.
    ''' </summary>
    Public Sub New()
        Aiuto.nuovo_db()
        Aiuto.nuova_CLE()
        Aiuto.rispondi(DialogResult.OK)
        Aiuto.attiva(Forme.Edifici_strategici)
    End Sub

    ''' <summary>
    ''' Runs after every test, once its asserts have finished.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Aiuto.fine()
    End Sub

    ''' <summary>Aggiungi in the list, then the two identifiers the save asks for.</summary>
    Private Function nuova_scheda(unità As String) As scheda_ES
        Forme.Edifici_strategici.TSBaggiungi.PerformClick()
        ' Last() picks the sheet that Aggiungi just opened, even when an earlier sheet is still
        ' open.
        Dim s = Application.OpenForms.OfType(Of scheda_ES).Last()
        s.TXBid_aggreg.Text = "0000000001"
        s.TXBid_unità.Text = unità
        s.TXBden.Text = "Municipio"
        Return s
    End Function

    Private Function salva(s As scheda_ES) As scheda_ES
        ' Clearing the messages makes Single() and Last() in the tests see only what this save
        ' produced. The queued OK answers any dialog the save raises.
        Aiuto.messaggi.Clear()
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        ' Returns the same form so callers can chain Close() or keep editing it.
        Return s
    End Function

    ''' <summary>The list reloaded, the first sheet chosen and opened with Modifica.</summary>
    Private Function modifica() As scheda_ES
        Aiuto.attiva(Forme.Edifici_strategici)
        ' Selects row 0, so with several sheets Modifica opens the first listed one.
        Aiuto.clic_cella(Forme.Edifici_strategici.DTGedifici, 0)
        Forme.Edifici_strategici.BTTmodifica.PerformClick()
        Return Application.OpenForms.OfType(Of scheda_ES).Last()
    End Function

    <Fact>
    Public Sub aggiungi_salva_una_scheda_nuova_con_il_suo_ID()
        Dim s = nuova_scheda("001")
        ' The comune is filled in before any input, from the CLE that the constructor created.
        Assert.Equal("Amatrice", s.CMBcomune.Text)
        s.RBTfronte_sì.Checked = True
        s.RBTpilotis_sì.Checked = True
        s.RBTstrutt_4.Checked = True
        s.RBTtipo_mur_2.Checked = True
        salva(s)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_ES WHERE ID_ES = ? AND denom = 'Municipio' AND comune = 'Amatrice'", ID_1))
        ' Checked "sì" buttons are stored as -1 and the chosen wall type as 2. Test 'ko' marks a
        ' sheet saved while still incomplete.
        Assert.Equal("-1 -1 2 ko", Aiuto.valore("SELECT fronte || ' ' || pilotis || ' ' || tipo_mur || ' ' || test FROM scheda_ES"))
        Assert.Contains("incompleta", Aiuto.messaggi.Last())
        Assert.Equal(Color.Yellow, s.LBLver.BackColor)
    End Sub

    <Fact>
    Public Sub una_scheda_doppia_non_si_salva()
        ' The same aggregate and unit give the same ID, so the second save is refused.
        salva(nuova_scheda("001")).Close()
        salva(nuova_scheda("001"))
        Assert.Contains("già presente", Aiuto.messaggi.Last())
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_ES"))
    End Sub

    <Fact>
    Public Sub l_elenco_mostra_le_schede_e_modifica_riapre_quella_scelta()
        salva(nuova_scheda("001")).Close()
        ' The database is edited behind the forms, so the asserts prove the list and the sheet
        ' read stored values. For example, alluvio -1 reloads as a checked "sì" button.
        Aiuto.esegui("UPDATE scheda_ES SET test = 'ok', denom = 'Scuola', alluvio = -1")
        Aiuto.attiva(Forme.Edifici_strategici)
        Assert.Equal("1", Forme.Edifici_strategici.TXBrich.Text)
        ' With test 'ok' the "completa" cell shows an image.
        Assert.IsAssignableFrom(Of Image)(Forme.Edifici_strategici.DTGedifici.Rows(0).Cells("completa").FormattedValue)
        Dim s = modifica()
        Assert.Equal(ID_1, s.TXBid_es.Text)
        Assert.Equal("Scuola", s.TXBden.Text)
        Assert.True(s.RBTalluvio_sì.Checked)
        ' Opening with Modifica leaves Stampa disabled.
        Assert.False(s.BTTstampa.Enabled)
    End Sub

    <Fact>
    Public Sub una_modifica_si_salva_sulla_stessa_riga()
        salva(nuova_scheda("001")).Close()
        Dim s = modifica()
        s.TXBden.Text = "Ospedale"
        s.RBTdanno_3.Checked = True
        salva(s)
        ' The third damage button is stored as the number 3, on the existing row.
        Assert.Equal("Ospedale 3", Aiuto.valore("SELECT denom || ' ' || danno FROM scheda_ES WHERE ID_ES = ?", ID_1))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_ES"))
    End Sub

    <Fact>
    Public Sub cambiare_l_unità_sposta_la_riga_sul_nuovo_ID()
        salva(nuova_scheda("001")).Close()
        Dim s = modifica()
        s.TXBid_unità.Text = "002"
        salva(s)
        ' After the save the sheet shows the rebuilt ID. The total count of 1 proves the old row
        ' was removed rather than copied.
        Assert.Equal("057002000000000100002", s.TXBid_es.Text)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_ES WHERE ID_ES = ?", "057002000000000100002"))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_ES"))
    End Sub

    <Fact>
    Public Sub stampa_scrive_il_PDF_della_scheda_e_lo_apre()
        ' The sheet is left open so its Stampa button can be clicked after the save.
        Dim s = salva(nuova_scheda("001"))
        s.BTTstampa.PerformClick()
        Dim pdf = Path.Combine(archivio, "ES_" & ID_1 & ".pdf")
        Assert.Contains("Municipio", Aiuto.testo_pdf(pdf))
        Assert.Contains("ES_" & ID_1 & ".pdf", String.Join(vbLf, Aiuto.aperti()))
        Assert.False(s.BTTstampa.Enabled)
    End Sub

    <Fact>
    Public Sub stampa_tutte_scrive_un_PDF_per_scheda_e_apre_la_cartella()
        salva(nuova_scheda("001")).Close()
        salva(nuova_scheda("002")).Close()
        ' File.Delete does nothing if the file is absent. Either way, finding this PDF later
        ' proves that print-all wrote it.
        File.Delete(Path.Combine(archivio, "ES_" & ID_1 & ".pdf"))
        Aiuto.attiva(Forme.Edifici_strategici)
        Forme.Edifici_strategici.TSBstampa.PerformClick()
        ' Two files are expected, one for each saved sheet.
        Assert.Equal(2, Directory.GetFiles(archivio).Length)
        Assert.Contains("Municipio", Aiuto.testo_pdf(Path.Combine(archivio, "ES_" & ID_1 & ".pdf")))
        Assert.Contains("archivio_ES", Aiuto.aperti().Last())
    End Sub

    <Fact>
    Public Sub elimina_toglie_la_scheda_e_il_suo_PDF()
        salva(nuova_scheda("001")).Close()
        Aiuto.attiva(Forme.Edifici_strategici)
        Aiuto.clic_cella(Forme.Edifici_strategici.DTGedifici, 0)
        ' OK answers the delete confirmation; without it the row would remain.
        Aiuto.rispondi(DialogResult.OK)
        Forme.Edifici_strategici.BTTelimina.PerformClick()
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_ES"))
        Assert.False(File.Exists(Path.Combine(archivio, "ES_" & ID_1 & ".pdf")))
        Assert.Equal("0", Forme.Edifici_strategici.TXBrich.Text)
    End Sub

    <Fact>
    Public Sub senza_identificativi_non_si_salva()
        ' The unit is left empty as well, yet Single() requires exactly one message, which names
        ' the aggregate. The unit box is marked OrangeRed.
        Dim s = nuova_scheda("")
        s.TXBid_aggreg.Text = ""
        salva(s)
        Assert.Contains("identificativo dell'aggregato", Aiuto.messaggi.Single())
        Assert.Equal(Color.OrangeRed, s.TXBid_unità.BackColor)
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_ES"))
    End Sub

    <Fact>
    Public Sub i_campi_incoerenti_non_si_salvano()
        Dim s = nuova_scheda("001")
        ' "Isolato sì" combined with a year of 2099 gives one message that cites both '999' and
        ' campo 52, and the year box turns Chartreuse.
        s.RBTisolato_sì.Checked = True
        s.TXBanno_p.Text = "2099"
        salva(s)
        Assert.Contains("'999'", Aiuto.messaggi.Single())
        Assert.Contains("campo 52", Aiuto.messaggi.Single())
        Assert.Equal(Color.Chartreuse, s.TXBanno_p.BackColor)
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_ES"))
    End Sub

    <Fact>
    Public Sub anni_e_ore_fuori_regola_non_si_salvano()
        Dim s = nuova_scheda("001")
        ' An intervention year of 1990 comes before 2000 (campo 58), and the hours field is empty
        ' (campo 55). Both are reported in a single message.
        s.RBTinterv_sì.Checked = True
        s.TXBanno_p.Text = "2000"
        s.TXBanno_c.Text = "2000"
        s.TXBanno_int.Text = "1990"
        s.TXBore_g.Text = ""
        salva(s)
        Assert.Contains("(campo 58) è precedente", Aiuto.messaggi.Single())
        Assert.Contains("(campo 55)", Aiuto.messaggi.Single())
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_ES"))
    End Sub

    <Fact>
    Public Sub un_evento_senza_anno_non_si_salva()
        Dim s = nuova_scheda("001")
        ' Choosing an event with day "05" and month "06" but no year is refused under campo 70.
        s.CMBevento_2.SelectedIndex = 1
        s.TXBdata_b1.Text = "05"
        s.TXBdata_b2.Text = "06"
        s.TXBdata_b3.Text = ""
        salva(s)
        Assert.Contains("campo 70", Aiuto.messaggi.Single())
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_ES"))
    End Sub

    <Fact>
    Public Sub un_altezza_vuota_non_si_salva_e_la_scheda_resta_nuova()
        Dim s = nuova_scheda("001")
        ' A missing total height blocks the save without a success message. The ID stays empty and
        ' Stampa stays disabled, so the same form still saves as a new sheet once "9" is entered.
        s.TXBaltezza_tot.Text = ""
        salva(s)
        Assert.DoesNotContain(Aiuto.messaggi, Function(m) m.Contains("salvati correttamente"))
        Assert.Equal("", s.TXBid_es.Text)
        Assert.False(s.BTTstampa.Enabled)
        s.TXBaltezza_tot.Text = "9"
        salva(s)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_ES WHERE ID_ES = ?", ID_1))
    End Sub

    <Fact>
    Public Sub senza_database_una_modifica_non_si_dice_salvata()
        salva(nuova_scheda("001")).Close()
        Dim s = modifica()
        ' Removing the database file after opening the sheet makes the save fail. The message
        ' mentions CLE_db and Stampa stays disabled.
        File.Delete(Aiuto.db)
        salva(s)
        Assert.Contains("CLE_db", Aiuto.messaggi.Last())
        Assert.False(s.BTTstampa.Enabled)
    End Sub

End Class
