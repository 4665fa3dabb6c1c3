''' <summary>Aree di emergenza: the list Aree_di_emergenza and the sheet scheda_AE, driven as a user would.</summary>
Public Class AETest
    Implements IDisposable

    ''' <summary>
    ''' Province 057 + commune 002 + the area number 0000000007 that nuova types in; it is the ID_AE
    ''' every saved sheet here gets.
    ''' </summary>
    Private Const ID As String = "0570020000000007"

    Public Sub New()
        Aiuto.nuovo_db()
        Aiuto.nuova_CLE()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Aiuto.fine()
    End Sub

    Private Function elenco() As Aree_di_emergenza
        Dim l As New Aree_di_emergenza
        Aiuto.attiva(l)
        Return l
    End Function

    ''' <summary>A sheet opened by Aggiungi: area 7, Ricovero, località Amatrice.</summary>
    Private Function nuova() As scheda_AE
        elenco().TSBaggiungi.PerformClick()
        Application.DoEvents()
        Dim s = Application.OpenForms.OfType(Of scheda_AE).Last()
        s.TXBid_area.Text = "0000000007"
        ' Index 0 is Amatrice, whose località code is 10001.
        s.CMBlocalità.SelectedIndex = 0
        s.RBTtipo_2.Checked = True
        s.TXBden.Text = "Campo sportivo"
        Return s
    End Function

    Private Sub salva(s As scheda_AE)
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
    End Sub

    ''' <summary>The saved sheet chosen in the list (row click) and opened by Modifica.</summary>
    Private Function riapri() As scheda_AE
        Dim l = elenco()
        ' Row 0 is enough, as each test saves at most one area before reopening.
        Aiuto.clic_cella(l.DTGaree, 0)
        l.BTTmodifica.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of scheda_AE).Last()
    End Function

    <Fact>
    Public Sub una_scheda_nuova_è_salvata_con_ID_prov_com_area()
        Dim s = nuova()
        Assert.Equal("Amatrice", s.CMBcomune.Text)
        Assert.Equal("10001", s.TXBistat4.Text)
        salva(s)
        ' The sheet is saved although incomplete: test is 'ko' and the last message says
        ' incompleta.
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AE WHERE ID_AE = ? AND cod_prov = '057' AND cod_com = '002' AND ID_area = '0000000007' AND tipo_area = 2 AND località = 'Amatrice' AND cod_local = '10001' AND test = 'ko'", ID))
        ' Saving alone already writes the PDF, named AE_<ID_AE>.pdf, without Stampa being clicked.
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "stampe/CLE_057002/archivio_AE/AE_" & ID & ".pdf")))
        Assert.Contains("incompleta", Aiuto.messaggi.Last())
    End Sub

    <Fact>
    Public Sub una_scheda_già_presente_è_rifiutata()
        salva(nuova())
        ' The second sheet has the same area number, so the same ID_AE, and is refused.
        salva(nuova())
        Assert.Contains("già presente", Aiuto.messaggi.Last())
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AE"))
    End Sub

    <Fact>
    Public Sub riaperta_dall_elenco_mostra_i_suoi_valori_e_si_modifica()
        Dim s = nuova()
        s.RBTzona_3.Checked = True
        s.CKBinst_2.Checked = True
        s.RBTalluvio_sì.Checked = True
        s.RBTpav_3.Checked = True
        salva(s)
        s = riapri()
        Assert.Equal(ID, s.TXBid_ae.Text)
        Assert.Equal("Campo sportivo", s.TXBden.Text)
        Assert.Equal("Amatrice", s.CMBlocalità.Text)
        ' CKBinst_2 must also be enabled on the reopened sheet, not only checked.
        Assert.True(s.RBTtipo_2.Checked And s.RBTzona_3.Checked And s.CKBinst_2.Checked And s.CKBinst_2.Enabled And s.RBTalluvio_sì.Checked And s.RBTpav_3.Checked)
        s.TXBden.Text = "Piazza"
        salva(s)
        ' The saved checkboxes and Sì choices are stored as -1, and pav_per as 3 from RBTpav_3.
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AE WHERE ID_AE = ? AND denom = 'Piazza' AND alluvio = -1 AND pav_per = 3 AND inst_liq = -1", ID))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AE"))
    End Sub

    <Fact>
    Public Sub cambiato_l_ID_la_riga_e_la_scheda_passano_alla_nuova_chiave()
        salva(nuova())
        Dim s = riapri()
        ' A new area number gives the key 0570020000000008; the old row must be gone and the PDF
        ' written under the new name.
        s.TXBid_area.Text = "0000000008"
        salva(s)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AE WHERE ID_AE = '0570020000000008' AND ID_area = '0000000008'"))
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AE WHERE ID_AE = ?", ID))
        Assert.Equal("0570020000000008", s.TXBid_ae.Text)
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "stampe/CLE_057002/archivio_AE/AE_0570020000000008.pdf")))
    End Sub

    <Fact>
    Public Sub stampa_scrive_il_PDF_con_i_valori_e_lo_apre()
        Dim s = nuova()
        salva(s)
        s.BTTstampa.PerformClick()
        Dim pdf = Path.Combine(Application.StartupPath, "stampe/CLE_057002/archivio_AE/AE_" & ID & ".pdf")
        Dim testo = Aiuto.testo_pdf(pdf)
        Assert.Contains("Campo sportivo", testo)
        Assert.Contains("Ricovero", testo)
        Assert.Contains("Amatrice", testo)
        Assert.Contains(Aiuto.aperti(), Function(r) r.Contains("AE_" & ID & ".pdf"))
        ' After printing, Stampa is disabled.
        Assert.False(s.BTTstampa.Enabled)
    End Sub

    <Fact>
    Public Sub senza_ID_e_tipo_non_si_salva()
        Dim s = nuova()
        s.TXBid_area.Text = ""
        ' nuova checked only RBTtipo_2, so unchecking it leaves no type chosen.
        s.RBTtipo_2.Checked = False
        salva(s)
        Assert.Contains("campo 5", Aiuto.messaggi.Last())
        Assert.Contains("campo 8", Aiuto.messaggi.Last())
        Assert.Equal(Color.OrangeRed, s.LBLtipoarea.BackColor)
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AE"))
    End Sub

    <Fact>
    Public Sub un_anno_di_meno_di_quattro_cifre_non_si_salva()
        Dim s = nuova()
        ' A two-digit year is refused: the plan year needs four digits.
        s.TXBanno_piano.Text = "98"
        salva(s)
        Assert.Contains("quattro cifre", Aiuto.messaggi.Last())
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AE"))
    End Sub

    <Fact>
    Public Sub lati_e_superficie_incoerenti_non_si_salvano()
        Dim s = nuova()
        ' A longest side of 10 below a shortest of 20, with a surface of 50, must be refused
        ' naming both fields 14 and 13.
        s.TXBrett_max.Text = "10"
        s.TXBrett_min.Text = "20"
        s.TXBsuper.Text = "50"
        salva(s)
        Assert.Contains("campo 14", Aiuto.messaggi.Last())
        Assert.Contains("campo 13", Aiuto.messaggi.Last())
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AE"))
    End Sub

End Class
