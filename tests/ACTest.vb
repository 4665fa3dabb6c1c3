''' <summary>
''' The AC list (Infrastrutture) and the AC sheet (scheda_AC), through the forms, on the
''' CLE 057002 (Lazio, Rieti, Amatrice).
''' </summary>
Public Class ACTest
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so every test starts from its own new database
    ''' and CLE.
    ''' </summary>
    Public Sub New()
        Aiuto.nuovo_db()
        Aiuto.nuova_CLE()
    End Sub

    ''' <summary>
    ''' Runs after each Fact, pairing with the constructor's setup.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Aiuto.fine()
    End Sub

    ''' <summary>The last sheet opened, once its Shown has run.</summary>
    Private Function aperta() As scheda_AC
        ' Lets pending window messages run first, so the sheet opened by the click has finished
        ' showing before it is read.
        Application.DoEvents()
        ' Last takes the newest scheda_AC, since sheets opened earlier in the same test stay in
        ' OpenForms; it throws if none is open.
        Return Application.OpenForms.OfType(Of scheda_AC)().Last()
    End Function

    ''' <summary>A new sheet, opened from the AC list with Aggiungi.</summary>
    Private Function nuova() As scheda_AC
        Dim elenco As New Infrastrutture
        elenco.Show()
        elenco.TSBaggiungi.PerformClick()
        Return aperta()
    End Function

    ''' <summary>A new sheet with the required fields (ID_infra 7), saved.</summary>
    Private Function salvata() As scheda_AC
        Dim s = nuova()
        ' Choosing the località also fills its ISTAT code (Sommati gives 10002, as
        ' nuova_scheda_salvata checks).
        s.CMBlocalità.SelectedItem = "Sommati"
        s.RBTtipo_2.Checked = True
        ' The ten-digit infrastructure number is appended to the province and commune codes, so
        ' this sheet's ID_AC is 057 + 002 + 0000000007 = 0570020000000007.
        s.TXBid_infra.Text = "0000000007"
        s.CKBstrade3.Checked = True
        s.TXBlar_max.Text = "5"
        s.RBTpav_4.Checked = True
        s.RBTzona_3.Checked = True
        s.CKBinst_2.Checked = True
        s.RBTalluvio_sì.Checked = True
        ' Every save click in this class is preceded by this call.
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Return s
    End Function

    ''' <summary>The AC list: the row of ID_AC chosen, then Modifica.</summary>
    Private Function riaperta(id As String) As scheda_AC
        Dim elenco As New Infrastrutture
        elenco.Show()
        Application.DoEvents()
        ' First throws if no row has this ID_AC in column 0; the row's index is what clic_cella
        ' needs.
        Dim riga = elenco.DTGinfra.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = id).Index
        ' Clicks column 1 of that row to select it before Modifica.
        Aiuto.clic_cella(elenco.DTGinfra, riga, 1)
        elenco.BTTmodifica.PerformClick()
        Return aperta()
    End Function

    <Fact>
    Public Sub nuova_scheda_salvata()
        Dim s = nuova()
        ' A new sheet starts with the CLE's commune, province code and today's date already
        ' filled.
        Assert.Equal("Amatrice", s.CMBcomune.Text)
        Assert.Equal("057", s.TXBistat2.Text)
        Assert.Equal(Today, s.DTPdata.Value.Date)
        s.CMBlocalità.SelectedItem = "Sommati"
        Assert.Equal("10002", s.TXBistat4.Text)
        s.RBTtipo_2.Checked = True
        s.RBTpav_1.Checked = True
        s.TXBid_infra.Text = "0000000007"
        ' Pendenza is left blank on purpose: the query below expects it stored as 0.
        s.TXBpendenza.Text = ""
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("salvati correttamente", Aiuto.messaggi.Last())
        Assert.Equal("0570020000000007", s.TXBid_ac.Text)
        ' Each column is joined with spaces: tipo 2, pav_per 1 from RBTpav_1, località, its code,
        ' pendenza 0 from the blank field, commune.
        Assert.Equal("2 1 Sommati 10002 0 Amatrice", Aiuto.valore("SELECT tipo_infra||' '||pav_per||' '||località||' '||cod_local||' '||pendenza||' '||comune FROM scheda_AC WHERE ID_AC = ?", "0570020000000007"))
    End Sub

    <Fact>
    Public Sub duplicato_rifiutato()
        salvata()
        ' A different type but the same ID_infra gives the same ID_AC, which is refused, so the
        ' table still holds one row.
        Dim s = nuova()
        s.RBTtipo_1.Checked = True
        s.TXBid_infra.Text = "0000000007"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("La scheda è già presente nel database", Aiuto.messaggi.Last())
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AC"))
    End Sub

    <Fact>
    Public Sub riaperta_con_i_suoi_valori()
        salvata()
        Dim s = riaperta("0570020000000007")
        Assert.Equal("0570020000000007", s.TXBid_ac.Text)
        Assert.Equal("Amatrice", s.CMBcomune.Text)
        Assert.Equal("Sommati", s.CMBlocalità.Text)
        Assert.Equal("10002", s.TXBistat4.Text)
        ' All six choices made in salvata must come back checked from the database.
        Assert.True(s.RBTtipo_2.Checked And s.CKBstrade3.Checked And s.RBTpav_4.Checked And s.RBTzona_3.Checked And s.CKBinst_2.Checked And s.RBTalluvio_sì.Checked)
        Assert.Equal("5", s.TXBlar_max.Text)
        Assert.Equal(Today, s.DTPdata.Value.Date)
    End Sub

    <Fact>
    Public Sub modificata()
        salvata()
        Dim s = riaperta("0570020000000007")
        s.TXBlar_max.Text = "9"
        s.RBTpav_2.Checked = True
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("salvati correttamente", Aiuto.messaggi.Last())
        ' alluvio is still -1 from salvata's Sì, though this edit did not touch it.
        Assert.Equal("9 2 -1", Aiuto.valore("SELECT largh_max||' '||pav_per||' '||alluvio FROM scheda_AC WHERE ID_AC = ?", "0570020000000007"))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AC"))
    End Sub

    <Fact>
    Public Sub nuova_chiave_e_stampa()
        salvata()
        Dim s = riaperta("0570020000000007")
        ' Changing the infrastructure number on a reopened sheet moves the row to the new key:
        ' 0570020000000008 exists and the total stays 1, so the old row is gone.
        s.TXBid_infra.Text = "0000000008"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Equal("0570020000000008", s.TXBid_ac.Text)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AC WHERE ID_AC = ?", "0570020000000008"))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AC"))
        ' Stampa writes the PDF under stampe/CLE_<province><commune>/archivio_AC/AC_<ID_AC>.pdf
        ' and asks the shell to open it.
        s.BTTstampa.PerformClick()
        Dim pdf = Path.Combine(Application.StartupPath, "stampe", "CLE_057002", "archivio_AC", "AC_0570020000000008.pdf")
        ' The match is on the end of the path, because the Process stub records paths with \
        ' turned into /.
        Assert.Contains(Aiuto.aperti(), Function(a) a.EndsWith("AC_0570020000000008.pdf"))
        Dim testo = Aiuto.testo_pdf(pdf)
        ' The print shows text, not codes: the località as its name with the code in brackets, the
        ' new infrastructure number and the labels of the chosen options.
        For Each v In {"Sommati (10002)", "0000000008", "Connessione", "C: extraurbane secondarie", "Liquefazione"}
            Assert.Contains(v, testo)
        Next
    End Sub

    <Fact>
    Public Sub larghezze_rifiutate()
        Dim s = nuova()
        s.RBTtipo_1.Checked = True
        s.TXBid_infra.Text = "0000000007"
        ' A maximum width of 3 below a minimum of 5 is refused, and nothing is written.
        s.TXBlar_max.Text = "3"
        s.TXBlar_min.Text = "5"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("la larghezza massima (campo 14)", Aiuto.messaggi.Last())
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AC"))
    End Sub

    <Fact>
    Public Sub lunghezze_rifiutate()
        Dim s = nuova()
        s.RBTtipo_1.Checked = True
        s.TXBid_infra.Text = "0000000007"
        ' A total length of 10 with a part of 20 is refused, and the message names field 16.
        s.TXBlungh.Text = "10"
        s.TXBlungh_2.Text = "20"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("la lunghezza complessiva (campo 16)", Aiuto.messaggi.Last())
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AC"))
    End Sub

    <Fact>
    Public Sub campi_obbligatori_rifiutati()
        ' Saving an untouched sheet must name both missing required fields in one message.
        Dim s = nuova()
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("il tipo di infrastruttura (campo 5)", Aiuto.messaggi.Last())
        Assert.Contains("l'identificativo dell'infrastruttura (campo 6)", Aiuto.messaggi.Last())
        Assert.Equal(Color.OrangeRed, s.LBLtipoinfra.BackColor)
        ' The red mark clears as soon as a type is chosen, before any new save.
        s.RBTtipo_1.Checked = True
        Assert.Equal(Color.Transparent, s.LBLtipoinfra.BackColor)
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AC"))
    End Sub

    <Fact>
    Public Sub un_inserimento_fallito_non_si_dice_salvato()
        ' SQLite's RAISE(ABORT) makes every insert into scheda_AC fail with the message
        ' 'rifiutata'.
        Aiuto.esegui("CREATE TRIGGER rifiuta BEFORE INSERT ON scheda_AC BEGIN SELECT RAISE(ABORT, 'rifiutata'); END")
        Dim s = salvata()
        ' The sheet must show the database's own error, leave the ID empty and keep Stampa
        ' disabled instead of reporting success.
        Assert.Contains("rifiutata", Aiuto.messaggi.Last())
        Assert.Equal("", s.TXBid_ac.Text)
        Assert.False(s.BTTstampa.Enabled)
    End Sub

End Class
