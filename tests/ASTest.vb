''' <summary>The Aggregato list and the AS sheet (save, duplicate, reopen, edit, re-key, print, refusals).</summary>
Public Class ASTest
    Implements IDisposable

    ''' <summary>
    ''' The key has three parts: the CLE code 057002, the aggregate number padded to ten digits
    ''' (0000000123, as the reopened sheet shows), and a two-digit suffix, 00 here. Setting the
    ''' suffix to 01 turns it into ...12301.
    ''' </summary>
    Const ID As String = "057002000000012300"

    Public Sub New()
        Aiuto.nuovo_db()
        Aiuto.nuova_CLE()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Aiuto.fine()
    End Sub

    ''' <summary>Aggiungi in the list, then the sheet filled as a user fills it.</summary>
    Private Function nuova_scheda() As scheda_AS
        Aiuto.attiva(Forme.Aggregato)
        Forme.Aggregato.TSBaggiungi.PerformClick()
        ' Last() picks the newest sheet, because earlier sheets can still be open. For example,
        ' the duplicate test leaves the first saved sheet open.
        Dim s = Application.OpenForms.OfType(Of scheda_AS).Last()
        s.TXBid_aggreg.Text = "123"
        ' Focus moves from the aggregate field to the next field, as it would for a user. Whatever
        ' the sheet does when that field is left happens before the other fields are filled.
        s.TXBid_aggreg.Focus()
        s.TXBunità_st.Focus()
        s.TXBunità_st.Text = "4"
        s.TXBpiani_min.Text = "2"
        s.TXBpiani_max.Text = "3"
        s.TXBaltezza.Text = "9"
        s.TXBsuperf.Text = "350"
        s.RBTregol_2_sì.Checked = True
        s.RBTmorf_2.Checked = True
        s.RBTzona_3.Checked = True
        s.CKBinst_2.Checked = True
        Return s
    End Function

    Private Function salvata() As scheda_AS
        Dim s = nuova_scheda()
        ' Message boxes are modal and block PerformClick. The answers must be queued first so that
        ' Aiuto's timer can close each box while the save is still running.
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Return s
    End Function

    ''' <summary>Modifica on the list's only row.</summary>
    Private Function riaperta() As scheda_AS
        ' The saved sheet is closed before Modifica, so the Last() below returns the reopened
        ' sheet and not the one just saved.
        salvata().Close()
        Aiuto.attiva(Forme.Aggregato)
        Aiuto.clic_cella(Forme.Aggregato.DTGaggregati, 0)
        Forme.Aggregato.BTTmodifica.PerformClick()
        Return Application.OpenForms.OfType(Of scheda_AS).Last()
    End Function

    <Fact>
    Public Sub una_nuova_scheda_si_salva_con_il_suo_ID()
        Dim s = salvata()
        ' The region comes from the CLE that nuova_CLE chose in Cle, not from anything typed on
        ' the sheet.
        Assert.Equal("Lazio", s.CMBregione.Text)
        Assert.Equal(ID, s.TXBid_as.Text)
        ' The fields filled in nuova_scheda are enough for the stored test column to read "ok".
        Assert.Equal("ok", Aiuto.valore("SELECT test FROM scheda_AS WHERE ID_AS = ?", ID))
        ' SQLite returns integers as Int64, so the expected value must be a Long for Assert.Equal
        ' to match.
        Assert.Equal(3L, Aiuto.valore("SELECT piani_max FROM scheda_AS WHERE ID_AS = ?", ID))
        ' The stored value is converted to Boolean, so any non-zero value passes.
        Assert.True(Aiuto.valore("SELECT reg_2 FROM scheda_AS WHERE ID_AS = ?", ID))
        Assert.True(s.BTTstampa.Enabled)
    End Sub

    <Fact>
    Public Sub un_aggregato_gia_salvato_e_rifiutato()
        salvata()
        Dim s = nuova_scheda()
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        ' The same aggregate and suffix give the same key. The second save is refused with a "già
        ' presente" message, and the first row stays the only one.
        Assert.Contains("già presente", Aiuto.messaggi.Last())
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AS"))
        ' The refused sheet gets no key, so it is still treated as new.
        Assert.Equal("", s.TXBid_as.Text)
    End Sub

    <Fact>
    Public Sub la_lista_riapre_la_scheda_con_i_suoi_valori()
        Dim s = riaperta()
        Assert.Equal(ID, s.TXBid_as.Text)
        ' The number typed as "123" comes back padded to ten digits.
        Assert.Equal("0000000123", s.TXBid_aggreg.Text)
        Assert.Equal("350", s.TXBsuperf.Text)
        Assert.True(s.RBTregol_2_sì.Checked)
        Assert.True(s.RBTmorf_2.Checked)
        Assert.True(s.CKBinst_2.Checked)
        Assert.Equal("Amatrice", s.CMBcomune.Text)
    End Sub

    <Fact>
    Public Sub la_scheda_riaperta_si_modifica()
        Dim s = riaperta()
        s.TXBsuperf.Text = "400"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        ' The edit updates the existing row. The count below shows no second row was inserted.
        Assert.Equal(400L, Aiuto.valore("SELECT superf_m FROM scheda_AS WHERE ID_AS = ?", ID))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AS"))
    End Sub

    <Fact>
    Public Sub un_nuovo_suffisso_sposta_la_scheda_alla_nuova_chiave()
        Dim s = riaperta()
        s.TXBid_aggreg_2.Text = "01"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        ' Only the suffix changed, so only the last two digits of the key differ.
        Assert.Equal("057002000000012301", s.TXBid_as.Text)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM scheda_AS WHERE ID_AS = '057002000000012301'"))
        ' The row under the old key is gone, so the sheet was moved and not copied.
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AS WHERE ID_AS = ?", ID))
    End Sub

    <Fact>
    Public Sub stampa_apre_il_PDF_con_i_valori()
        Dim s = salvata()
        s.BTTstampa.PerformClick()
        ' PDFs go under stampe/CLE_<code>/archivio_AS, with the file named AS_ plus the sheet key.
        Dim pdf = Path.Combine(Application.StartupPath, "stampe", "CLE_057002", "archivio_AS", "AS_" & ID & ".pdf")
        ' The log lines are joined so Contains can find the path inside any line.
        Assert.Contains(pdf, String.Join(vbLf, Aiuto.aperti()))
        Dim testo = Aiuto.testo_pdf(pdf)
        Assert.Contains("0000000123", testo)
        Assert.Contains("350", testo)
        ' After printing, the print button is disabled.
        Assert.False(s.BTTstampa.Enabled)
    End Sub

    <Fact>
    Public Sub senza_aggregato_non_si_salva()
        Aiuto.attiva(Forme.Aggregato)
        Forme.Aggregato.TSBaggiungi.PerformClick()
        Dim s = Application.OpenForms.OfType(Of scheda_AS).Last()
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        ' Single() also proves the empty sheet raised exactly one message box.
        Assert.Contains("identificativo dell'aggregato", Aiuto.messaggi.Single())
        Assert.Equal(Color.OrangeRed, s.TXBid_aggreg.BackColor)
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AS"))
    End Sub

    <Fact>
    Public Sub piani_minimi_oltre_i_massimi_non_si_salva()
        Dim s = nuova_scheda()
        ' Five minimum floors against a maximum of three must be refused before anything is
        ' written.
        s.TXBpiani_min.Text = "5"
        Aiuto.rispondi(DialogResult.OK)
        s.BTTsalva.PerformClick()
        Assert.Contains("numero minimo di piani", Aiuto.messaggi.Single())
        Assert.Equal(0, Aiuto.righe("SELECT * FROM scheda_AS"))
    End Sub

    <Fact>
    Public Sub un_inserimento_fallito_non_si_dice_salvato()
        ' The trigger aborts every insert into scheda_AS with the text "rifiutata". That text must
        ' reach the user, and the sheet must not take a key or enable printing.
        Aiuto.esegui("CREATE TRIGGER rifiuta BEFORE INSERT ON scheda_AS BEGIN SELECT RAISE(ABORT, 'rifiutata'); END")
        Dim s = salvata()
        Assert.Contains("rifiutata", Aiuto.messaggi.Last())
        Assert.Equal("", s.TXBid_as.Text)
        Assert.False(s.BTTstampa.Enabled)
    End Sub

End Class
