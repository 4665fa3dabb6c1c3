''' <summary>The Unità list, the US sheet (save, duplicate, reopen, edit, re-key, print, refusals) and Importa_US.</summary>
Public Class USTest
    Implements IDisposable

    ''' <summary>
    ''' Key of the row the sheet from nuova_scheda saves; its last three characters follow the unit
    ''' ID typed there, as the re-key test shows when "007" becomes "008".
    ''' </summary>
    Const ID As String = "057002000000012300007"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a fresh database and
    ''' CLE, and Dispose closes them after it.
    ''' </summary>
    Public Sub New()
        Aiuto.nuovo_db()
        Aiuto.nuova_CLE()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Aiuto.fine()
    End Sub

    ''' <summary>Aggiungi in the list, then the sheet filled as a user fills it.</summary>
    Private Function nuova_scheda() As scheda_US
        Aiuto.attiva(Forme.Unità)
        Forme.Unità.TSBaggiungi.PerformClick()
        ' OpenForms keeps opening order, so Last takes the sheet that Aggiungi has just opened.
        Dim s = Application.OpenForms.OfType(Of scheda_US).Last()
        s.TXBid_aggreg.Text = "0000000123"
        s.TXBid_unità.Text = "007"
        s.TXBindirizzo.Text = "Via Roma"
        ' Not isolated, not interfering and not specialist: with the other values below this set
        ' passes every save check, which the refusal tests then break one field at a time.
        s.RBTisolato_no.Checked = True
        s.RBTfronte_no.Checked = True
        s.RBTspec_no.Checked = True
        s.TXBn_piani.Text = "3"
        s.RBTpiani_in_2.Checked = True
        s.RBTalt_piano_2.Checked = True
        s.TXBaltezza_tot.Text = "9"
        s.TXBsuperf.Text = "120"
        s.RBTstrutt_4.Checked = True
        s.RBTtipo_mur_1.Checked = True
        ' Pilotis starts at "sì" so that la_scheda_riaperta_si_modifica can prove that switching
        ' to "no" reaches the database.
        s.RBTpilotis_sì.Checked = True
        s.RBTdanno_1.Checked = True
        s.RBTstato_man_1.Checked = True
        s.RBTmorf_1.Checked = True
        s.RBTzona_1.Checked = True
        s.CMBdestin.Text = "01"
        s.CKBuso_a.Checked = True
        ' This hours value is what the database holds as uso_a_1 (2) and what the reopened sheet
        ' labels "Residenziale".
        s.TXBuso_h.Text = "2"
        s.CKBepoca_3.Checked = True
        s.RBTutilizz_1.Checked = True
        Return s
    End Function

    Private Function salvata() As scheda_US
        Dim s = nuova_scheda()
        ' The reply is set before the click because the dialog comes up while the click runs.
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Return s
    End Function

    ''' <summary>Modifica on the list's only row.</summary>
    Private Function riaperta() As scheda_US
        ' The sheet is closed so that the list, reactivated, shows the saved row as its only one.
        salvata().Close()
        Aiuto.attiva(Forme.Unità)
        Aiuto.clic_cella(Forme.Unità.DTGunità, 0)
        Forme.Unità.BTTmodifica.PerformClick()
        Return Application.OpenForms.OfType(Of scheda_US).Last()
    End Function

    ''' <summary>
    ''' Reads one column of the row keyed by ID; returns it as an untyped value, which is why the
    ''' asserts compare with Long and Boolean values.
    ''' </summary>
    Private Function colonna(nome As String) As Object
        Return Aiuto.valore("SELECT " & nome & " FROM scheda_US WHERE ID_US = ?", ID)
    End Function

    <Fact>
    Public Sub una_nuova_scheda_si_salva_e_la_lista_la_mostra()
        Dim s = salvata()
        ' The municipality was never typed; it comes from the CLE made in the constructor.
        Assert.Equal("Amatrice", s.CMBcomune.Text)
        Assert.Equal(ID, s.TXBid_us.Text)
        Assert.Equal("ok", colonna("test"))
        Assert.Equal("Via Roma", colonna("indirizzo"))
        Assert.Equal(2L, colonna("uso_a_1"))
        Assert.True(s.BTTstampa.Enabled)
        s.Close()
        Aiuto.attiva(Forme.Unità)
        Assert.Equal("1", Forme.Unità.TXBrich.Text)
        Assert.Equal(81, Forme.Unità.DTGnascosto.Columns.Count)
    End Sub

    <Fact>
    Public Sub una_scheda_gia_salvata_e_rifiutata()
        salvata().Close()
        Dim s = nuova_scheda()
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("già presente", Aiuto.messaggi.Last())
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_US"))
        ' A refused duplicate leaves the sheet without an ID, so it is not bound to the existing
        ' row.
        Assert.Equal("", s.TXBid_us.Text)
    End Sub

    <Fact>
    Public Sub la_lista_riapre_la_scheda_con_i_suoi_valori()
        Dim s = riaperta()
        Assert.Equal(ID, s.TXBid_us.Text)
        Assert.Equal("007", s.TXBid_unità.Text)
        Assert.Equal("120", s.TXBsuperf.Text)
        Assert.True(s.RBTfronte_no.Checked)
        Assert.True(s.RBTtipo_mur_1.Checked)
        Assert.True(s.RBTpilotis_sì.Checked)
        Assert.Equal("2", s.TXBuso_h.Text)
        Assert.Equal("Residenziale", s.LBLuso_a.Text)
        ' A reopened sheet starts with printing off, unlike one just saved.
        Assert.False(s.BTTstampa.Enabled)
    End Sub

    ''' <summary>Also the slips: pilotis "no" and the specialist type are saved from the buttons.</summary>
    <Fact>
    Public Sub la_scheda_riaperta_si_modifica()
        Dim s = riaperta()
        s.RBTpilotis_no.Checked = True
        s.RBTspec_sì.Checked = True
        s.RBTspecialis_2.Checked = True
        s.TXBsuperf.Text = "150"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Equal(150L, colonna("superf_m"))
        ' Pilotis "no" must be stored as false, not left at the earlier true.
        Assert.False(colonna("pilotis"))
        Assert.True(colonna("spec"))
        Assert.Equal(2L, colonna("specialis"))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_US"))
    End Sub

    <Fact>
    Public Sub un_nuovo_identificativo_sposta_la_scheda_alla_nuova_chiave()
        Dim s = riaperta()
        s.TXBid_unità.Text = "008"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Equal("057002000000012300008", s.TXBid_us.Text)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_US WHERE ID_US = '057002000000012300008' AND ID_unit = '008'"))
        ' The old key is gone, so the change of unit ID moves the row rather than copying it.
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_US WHERE ID_US = ?", ID))
    End Sub

    <Fact>
    Public Sub stampa_apre_il_PDF_con_i_valori()
        Dim s = salvata()
        s.BTTstampa.PerformClick()
        Dim pdf = Path.Combine(Application.StartupPath, "stampe", "CLE_057002", "archivio_US", "US_" & ID & ".pdf")
        Assert.Contains(pdf, String.Join(vbLf, Aiuto.aperti()))
        Dim testo = Aiuto.testo_pdf(pdf)
        Assert.Contains("Via Roma", testo)
        Assert.Contains("120", testo)
        Assert.False(s.BTTstampa.Enabled)
    End Sub

    <Fact>
    Public Sub stampa_tutte_scrive_un_PDF_per_scheda()
        salvata().Close()
        Dim cartella = Path.Combine(Application.StartupPath, "stampe", "CLE_057002", "archivio_US")
        ' Deleting the file first makes sure the PDF read below was written by the list's
        ' print-all and not earlier.
        File.Delete(Path.Combine(cartella, "US_" & ID & ".pdf"))
        Aiuto.attiva(Forme.Unità)
        Forme.Unità.TSBstampe.PerformClick()
        Assert.Contains("Via Roma", Aiuto.testo_pdf(Path.Combine(cartella, "US_" & ID & ".pdf")))
        ' Print-all opens the folder, not each file.
        Assert.Contains(cartella, String.Join(vbLf, Aiuto.aperti()))
    End Sub

    ''' <summary>The file's sheets of the CLE replace the database's ones.</summary>
    <Fact>
    Public Sub importa_porta_le_schede_del_file()
        salvata().Close()
        Dim file = Path.Combine(Application.StartupPath, "esportato.MDB")
        ' The saved database becomes the file to import; the table is then emptied and given a
        ' different row of the same CLE.
        IO.File.Copy(Aiuto.db, file, True)
        Aiuto.esegui("DELETE FROM scheda_US")
        Aiuto.esegui("INSERT INTO scheda_US (ID_US) VALUES ('057002999')")
        Aiuto.attiva(Forme.Unità)
        Forme.Unità.TSBimporta.PerformClick()
        Forme.Importa_US.TXBfile.Text = file
        Aiuto.rispondi(DialogResult.OK)
        Forme.Importa_US.BTTimporta.PerformClick()
        Assert.Equal("Via Roma", colonna("indirizzo"))
        ' Only the file's row remains, so the import replaced the existing row of the CLE instead
        ' of adding to it.
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_US"))
        Forme.Importa_US.BTTchiudi.PerformClick()
        ' Closing the import form brings the list back.
        Assert.True(Forme.Unità.Visible)
    End Sub

    ''' <summary>The refused save paints the box; once the ID is typed, the next save goes through.</summary>
    <Fact>
    Public Sub senza_identificativi_non_si_salva()
        Dim s = nuova_scheda()
        s.TXBid_aggreg.Text = ""
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("identificativo dell'aggregato", Aiuto.messaggi.Last())
        ' The refusal stops the save before any row is written.
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_US"))
        s.TXBid_aggreg.Text = "0000000123"
        ' The second click runs with no new reply set, and the row is written once the ID is
        ' present.
        s.BTTsalva.PerformClick()
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_US"))
    End Sub

    <Fact>
    Public Sub isolata_non_999_interferente_senza_AE_e_interrati_troppi_non_si_salva()
        ' Three faults at once: isolated with a unit ID other than 999, interfering without an AE,
        ' and one floor against the below-ground choice made in nuova_scheda.
        Dim s = nuova_scheda()
        s.RBTisolato_sì.Checked = True
        s.RBTfronte_sì.Checked = True
        s.TXBn_piani.Text = "1"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        ' Single shows that all three faults are reported in one message.
        Dim m = Aiuto.messaggi.Single()
        Assert.Contains("uguale a '999'", m)
        Assert.Contains("bisogna riportare l'AE", m)
        Assert.Contains("piani interrati", m)
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_US"))
    End Sub

    <Fact>
    Public Sub il_999_non_isolato_e_non_interferente_con_AE_non_si_salva()
        Dim s = nuova_scheda()
        ' Unit 999 with an area ID while the sheet is neither isolated nor interfering breaks two
        ' rules at once.
        s.TXBid_unità.Text = "999"
        s.TXBid_area.Text = "0000000001"
        s.RBTfronte_no.Checked = True
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Dim m = Aiuto.messaggi.Single()
        Assert.Contains("deve essere assegnato a un'unità strutturale isolata", m)
        Assert.Contains("non bisogna compilare", m)
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_US"))
    End Sub

    <Fact>
    Public Sub un_inserimento_fallito_non_si_dice_salvato()
        ' The trigger aborts every insert, so the save's own insert fails with this text.
        Aiuto.esegui("CREATE TRIGGER rifiuta BEFORE INSERT ON scheda_US BEGIN SELECT RAISE(ABORT, 'rifiutata'); END")
        Dim s = salvata()
        ' The database error reaches the user, while the sheet gets no ID and printing stays off,
        ' as if nothing had been saved.
        Assert.Contains("rifiutata", Aiuto.messaggi.Last())
        Assert.Equal("", s.TXBid_us.Text)
        Assert.False(s.BTTstampa.Enabled)
    End Sub

End Class
