Imports Mono.Data.Sqlite

''' <summary>The CLE header (Indice), its metadata, export and import, through the program's forms.</summary>
Public Class CleTest
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from the database that
    ''' Aiuto.nuovo_db prepares.
    ''' </summary>
    Public Sub New()
        Aiuto.nuovo_db()
    End Sub

    ''' <summary>
    ''' Runs after each test, because xUnit disposes the per-test instance.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Aiuto.fine()
    End Sub

    ''' <summary>
    ''' Returns the most recently opened form of type T. Last throws InvalidOperationException when
    ''' no such form is open, so a button that failed to open its form makes the test fail here.
    ''' </summary>
    Private Function aperto(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Reads the exported file directly with SQLite, so the test checks what was actually written
    ''' rather than what the program reports. COUNT(*) comes back as an Object, which CInt converts,
    ''' and Using closes the connection even after the Return.
    ''' </summary>
    Private Function conta(percorso As String, sql As String) As Integer
        Using conn As New SqliteConnection("Data Source=" & percorso)
            conn.Open()
            Return CInt(New SqliteCommand(sql, conn).ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' The region must be set before the province and the comune. Choosing a region afterwards
    ''' drops the comune, as salva_rifiuta_senza_comune shows.
    ''' </summary>
    Private Sub scegli_comune(f As Indice)
        f.CMBregione.SelectedItem = "Lazio"
        f.CMBprovincia.SelectedItem = "Rieti"
        f.CMBcomune.SelectedItem = "Amatrice"
    End Sub

    ''' <summary>
    ''' The OK answer is set before the click because PerformClick runs the whole import before
    ''' returning. The code "057002" is the one the saved Amatrice CLE gets in
    ''' aggiungi_salva_una_nuova_CLE.
    ''' </summary>
    Private Sub importa(percorso As String)
        Aiuto.rispondi(DialogResult.OK)
        Forme.Importa_cle.Show()
        Forme.Importa_cle.TXBfile.Text = percorso
        Forme.Importa_cle.TXBcomune.Text = "057002"
        Forme.Importa_cle.BTTimporta.PerformClick()
    End Sub

    ''' <summary>
    ''' Saving the header also adds a Metadati row whose id is the CLE id followed by M1, here
    ''' 057002M1. The list then shows "ko" in its Metadati column until the metadata form is saved.
    ''' </summary>
    <Fact>
    Public Sub aggiungi_salva_una_nuova_CLE()
        Aiuto.attiva(Forme.Cle)
        Forme.Cle.TSBaggiungi.PerformClick()
        Dim f = Forme.Indice
        scegli_comune(f)
        f.TXBsoggetto.Text = "Comune di Amatrice"
        f.TXBufficio.Text = "Ufficio tecnico"
        f.TXBresp.Text = "Mario Rossi"
        Aiuto.rispondi(DialogResult.OK)
        f.BTTsalva.PerformClick()
        Assert.Equal(1, Aiuto.righe("SELECT * FROM Indice WHERE ID_CLE = '057002' AND cod_reg = '12' AND comune = 'Amatrice' AND responsabile = 'Mario Rossi'"))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM Metadati WHERE id_metadato = '057002M1'"))
        Assert.Equal("057002", Forme.Cle.TXBid_CLE.Text)
        Assert.True(f.Panel1.Enabled AndAlso f.BTTes.Enabled AndAlso f.BTTstampa.Enabled)
        f.Close()
        Aiuto.attiva(Forme.Cle)
        Assert.Equal("ko", Forme.Cle.DTGcle("Metadati", 0).Value)
    End Sub

    ''' <summary>
    ''' Switching to Abruzzo after Amatrice leaves no comune, so the save is refused with a single
    ''' message and writes nothing.
    ''' </summary>
    <Fact>
    Public Sub salva_rifiuta_senza_comune()
        ' A comune chosen, then another region: the comune and its code are dropped.
        Forme.Indice.Show()
        scegli_comune(Forme.Indice)
        Forme.Indice.CMBregione.SelectedItem = "Abruzzo"
        Aiuto.rispondi(DialogResult.OK)
        Forme.Indice.BTTsalva.PerformClick()
        Assert.Contains("il comune", Aiuto.messaggi.Single())
        Assert.Equal(0, Aiuto.righe("SELECT * FROM Indice"))
    End Sub

    ''' <summary>
    ''' Aiuto.nuova_CLE has already stored the Amatrice CLE, so the second save is rejected and
    ''' Metadati still holds one row.
    ''' </summary>
    <Fact>
    Public Sub salva_rifiuta_una_CLE_esistente()
        Aiuto.nuova_CLE()
        Forme.Indice.Show()
        scegli_comune(Forme.Indice)
        Aiuto.rispondi(DialogResult.OK)
        Forme.Indice.BTTsalva.PerformClick()
        Assert.Contains("già presente", Aiuto.messaggi.Single())
        Assert.Equal(1, Aiuto.righe("SELECT * FROM Metadati"))
    End Sub

    ''' <summary>
    ''' When reopened for editing, the comune combo is disabled, while the responsible person can
    ''' still be changed. Printing then opens a path ending in stampe/CLE_057002.
    ''' </summary>
    <Fact>
    Public Sub modifica_riapre_la_testata_bloccata_e_salva()
        Aiuto.nuova_CLE()
        Aiuto.attiva(Forme.Cle)
        Aiuto.clic_cella(Forme.Cle.DTGcle, 0)
        Forme.Cle.BTTmodifica.PerformClick()
        Dim f = aperto(Of Indice)()
        Assert.Equal("Amatrice", f.CMBcomune.Text)
        Assert.False(f.CMBcomune.Enabled)
        f.TXBresp.Text = "Anna Bianchi"
        Aiuto.rispondi(DialogResult.OK)
        f.BTTsalva.PerformClick()
        Assert.Equal("Anna Bianchi", Aiuto.valore("SELECT responsabile FROM Indice WHERE ID_CLE = '057002'"))
        f.BTTstampa.PerformClick()
        Assert.Contains(Aiuto.aperti(), Function(l) l.EndsWith("stampe/CLE_057002"))
        f.Close()
        Assert.True(Forme.Cle.Visible)
    End Sub

    ''' <summary>
    ''' Every enabled text box, including TXBurl, gets "12.5". After saving, the list shows "ok",
    ''' and reopening the form reads the same values back.
    ''' </summary>
    <Fact>
    Public Sub metadati_salvati_rendono_la_CLE_completa()
        Aiuto.nuova_CLE()
        Aiuto.attiva(Forme.Cle)
        Aiuto.clic_cella(Forme.Cle.DTGcle, 0)
        Forme.Cle.BTTmeta.PerformClick()
        Dim f = aperto(Of Metadati)()
        For Each t In f.Controls.OfType(Of TextBox)().Where(Function(x) x.Enabled)
            t.Text = "12.5"
        Next
        f.CMBscala.Text = "5000"
        Aiuto.rispondi(DialogResult.OK)
        f.BTTsalva.PerformClick()
        f.Close()
        Aiuto.attiva(Forme.Cle)
        Assert.Equal("ok", Forme.Cle.DTGcle("Metadati", 0).Value)
        Aiuto.clic_cella(Forme.Cle.DTGcle, 0)
        Forme.Cle.BTTmeta.PerformClick()
        f = aperto(Of Metadati)()
        Assert.Equal("12.5", f.TXBurl.Text)
        Assert.Equal("5000", f.CMBscala.Text)
    End Sub

    ''' <summary>
    ''' Two CLEs are in the database, 057002 and 058091, but the file must get exactly one Indice
    ''' row and one Metadati row, both for 057002.
    ''' </summary>
    <Fact>
    Public Sub esporta_scrive_la_CLE_scelta()
        Aiuto.nuova_CLE()
        Aiuto.esegui("INSERT INTO Indice VALUES ('01/02/2024','Lazio','12','Roma','058','Roma','091','C','U','R','058091')")
        Aiuto.esegui("INSERT INTO Metadati (id_metadato) VALUES ('058091M1')")
        Dim percorso = Path.Combine(Path.GetTempPath(), "CLE_esportata.mdb")
        Forme.esporta_CLE_new.Show()
        Forme.esporta_CLE_new.TXBfile.Text = percorso
        Aiuto.rispondi(DialogResult.OK)
        Forme.esporta_CLE_new.BTTesporta.PerformClick()
        Assert.Equal(1, conta(percorso, "SELECT COUNT(*) FROM Indice WHERE ID_CLE = '057002'"))
        Assert.Equal(1, conta(percorso, "SELECT COUNT(*) FROM Indice"))
        Assert.Equal(1, conta(percorso, "SELECT COUNT(*) FROM Metadati"))
    End Sub

    ''' <summary>
    ''' A TXBid_CLE of "-" counts as no CLE chosen, and the export only shows one message.
    ''' </summary>
    <Fact>
    Public Sub esporta_rifiuta_senza_CLE_scelta()
        Forme.Cle.TXBid_CLE.Text = "-"
        Forme.esporta_CLE_new.Show()
        Aiuto.rispondi(DialogResult.OK)
        Forme.esporta_CLE_new.BTTesporta.PerformClick()
        Assert.Equal("Selezionare una CLE", Aiuto.messaggi.Single())
    End Sub

    ''' <summary>
    ''' The copy is taken while genealogia is 'dal file', and only then is the local row changed.
    ''' After the import there is still one row, with the file's values and a NULL scala.
    ''' </summary>
    <Fact>
    Public Sub importa_sostituisce_i_metadati_con_quelli_del_file()
        Aiuto.nuova_CLE()
        Aiuto.esegui("UPDATE Metadati SET genealogia = 'dal file', data_dato = '03/04/2024'")
        Dim percorso = Path.Combine(Path.GetTempPath(), "CLE_importata.mdb")
        File.Copy(Aiuto.db, percorso, True)
        Aiuto.esegui("UPDATE Metadati SET genealogia = 'modificata'")
        importa(percorso)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM Metadati"))
        Assert.Equal(1, Aiuto.righe("SELECT * FROM Metadati WHERE genealogia = 'dal file' AND data_dato = '03/04/2024' AND scala IS NULL"))
    End Sub

    ''' <summary>
    ''' The file's Metadati table has no id_metadato column. The import reports that column, and the
    ''' local row 057002M1 must survive.
    ''' </summary>
    <Fact>
    Public Sub importa_da_un_file_che_non_si_legge_non_toglie_i_metadati()
        Aiuto.nuova_CLE()
        Dim percorso = Path.Combine(Path.GetTempPath(), "CLE_altra_forma.mdb")
        File.Copy(Aiuto.db, percorso, True)
        Using conn As New SqliteConnection("Data Source=" & percorso)
            conn.Open()
            Call New SqliteCommand("DROP TABLE Metadati; CREATE TABLE Metadati (codice TEXT)", conn).ExecuteNonQuery()
        End Using
        importa(percorso)
        Assert.Contains("id_metadato", Aiuto.messaggi.Single())
        Assert.Equal(1, Aiuto.righe("SELECT * FROM Metadati WHERE id_metadato = '057002M1'"))
    End Sub

    ''' <summary>
    ''' With no Metadati table in the file, the local row is replaced by a placeholder for 057002M1
    ''' whose genealogia is NULL, so the local 'locale' value is gone.
    ''' </summary>
    <Fact>
    Public Sub importa_crea_il_segnaposto_senza_tabella_Metadati()
        Aiuto.nuova_CLE()
        Aiuto.esegui("UPDATE Metadati SET genealogia = 'locale'")
        Dim percorso = Path.Combine(Path.GetTempPath(), "CLE_senza_metadati.mdb")
        File.Copy(Aiuto.db, percorso, True)
        Using conn As New SqliteConnection("Data Source=" & percorso)
            conn.Open()
            Call New SqliteCommand("DROP TABLE Metadati", conn).ExecuteNonQuery()
        End Using
        importa(percorso)
        Assert.Equal(1, Aiuto.righe("SELECT * FROM Metadati WHERE id_metadato = '057002M1' AND genealogia IS NULL"))
    End Sub

    ''' <summary>
    ''' Each of the five buttons opens its own list. Assert.Subset requires all six names, Indice
    ''' included, among the visible forms, and other visible forms are allowed.
    ''' </summary>
    <Fact>
    Public Sub i_pulsanti_dell_indice_aprono_le_cinque_liste()
        Aiuto.nuova_CLE()
        Aiuto.attiva(Forme.Cle)
        Aiuto.clic_cella(Forme.Cle.DTGcle, 0)
        Forme.Cle.BTTmodifica.PerformClick()
        Dim f = aperto(Of Indice)()
        For Each b In {f.BTTes, f.BTTae, f.BTTac, f.BTTas, f.BTTus}
            b.PerformClick()
        Next
        Dim liste = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).Select(Function(x) x.GetType().Name).ToList()
        Assert.Subset(New HashSet(Of String)(liste), New HashSet(Of String)({"Edifici_strategici", "Aree_di_emergenza", "Infrastrutture", "Aggregato", "Unità", "Indice"}))
    End Sub

End Class
