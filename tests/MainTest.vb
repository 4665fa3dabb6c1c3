Imports System.Globalization
Imports System.Threading

''' <summary>main, the Informazioni box, the manuals, and the Cle list's own jobs.</summary>
Public Class MainTest
    Implements IDisposable

    Public Sub New()
        Aiuto.nuovo_db()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Aiuto.fine()
    End Sub

    <Fact>
    Public Sub main_si_apre_e_informazioni_mostra_il_titolo()
        Forme.main.Show()
        Assert.True(Forme.main.Visible)
        Forme.main.TSBinfo.PerformClick()
        ' One Informazioni box is opened from main and one from Cle. Both must open, and the first
        ' shows main's caption as its title.
        Forme.Cle.TSBinfo.PerformClick()
        Dim info = Application.OpenForms.OfType(Of startup).ToList()
        Assert.Equal(2, info.Count)
        Assert.Equal(Forme.main.Text, info(0).LBLtitolo.Text)
    End Sub

    <Fact>
    Public Sub main_rifiuta_la_virgola_decimale()
        Dim prima = Thread.CurrentThread.CurrentCulture
        ' Italian formatting uses a comma as the decimal separator, which main refuses when it is
        ' shown.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Try
            Aiuto.rispondi(DialogResult.OK)
            Dim m As New main
            m.Show()
            Assert.Contains("virgola", Aiuto.messaggi.Single())
            ' After refusing, main is disposed and not left open.
            Assert.True(m.IsDisposed)
        Finally
            ' The culture is restored even if an assertion fails, so later code on this thread
            ' formats as before.
            Thread.CurrentThread.CurrentCulture = prima
        End Try
    End Sub

    <Fact>
    Public Sub manuale_e_istruzioni_vanno_al_lettore()
        Forme.main.Show()
        Forme.main.TSBmanualeCLE.PerformClick()
        Forme.main.TSMistruzioni.PerformClick()
        Forme.Cle.ToolStripMenuItem2.PerformClick()
        Dim visti = String.Join(vbLf, Aiuto.aperti())
        ' The manual is opened twice, once by main's button and once by Cle's menu item.
        Assert.Equal(2, Aiuto.aperti().Where(Function(l) l.EndsWith("/Manuale.pdf")).Count())
        Assert.Contains("Istruzioni.pdf", visti)
    End Sub

    <Fact>
    Public Sub inserisci_mostra_le_CLE_con_l_icona_dei_metadati()
        Aiuto.nuova_CLE()
        Aiuto.esegui("INSERT INTO Indice VALUES ('01/02/2024','Lazio','12','Roma','058','Roma','091','C','U','R','058091')")
        ' This CLE has a complete metadata row, so it should show "ok". 057002 keeps only its
        ' empty row and shows "ko".
        Aiuto.esegui("INSERT INTO Metadati VALUES ('058091M1','a','b','c','d','01/02/2024',1,'e','f','g','01/02/2024','h','i','j','k','l','m','n','o','p','q','r','s','t',5000,'u',12.1,13.2,41.5,42.1,'v','w','x','y','z','aa','bb',1.5,'cc')")
        Forme.main.Show()
        Forme.main.TSBinserisci.PerformClick()
        Aiuto.attiva(Forme.Cle)
        ' Inserisci hides main while the Cle list is shown.
        Assert.False(Forme.main.Visible)
        Assert.Equal("2", Forme.Cle.TXBrich.Text)
        ' The fourth cell of each row holds the CLE code, so it keys the metadata status.
        Dim stato = Forme.Cle.DTGcle.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(r) CStr(r.Cells(3).Value), Function(r) CStr(r.Cells("Metadati").Value))
        Assert.Equal("ko", stato("057002"))
        Assert.Equal("ok", stato("058091"))
        Assert.All({0, 1, 2}, Sub(i) Assert.InRange(Forme.Cle.DTGcle.Columns(i).Width, 51, 1000))
    End Sub

    <Fact>
    Public Sub elimina_toglie_la_CLE_le_schede_e_le_stampe()
        Aiuto.nuova_CLE()
        Dim cartella = Path.Combine(Application.StartupPath, "stampe", "CLE_057002")
        Directory.CreateDirectory(cartella)
        Aiuto.attiva(Forme.Cle)
        Aiuto.clic_cella(Forme.Cle.DTGcle, 0)
        Assert.True(Forme.Cle.BTTelimina.Enabled)
        ' Cancel in the confirmation must leave the CLE untouched.
        Aiuto.rispondi(DialogResult.Cancel)
        Forme.Cle.BTTelimina.PerformClick()
        Assert.Equal(1, Aiuto.righe("SELECT * FROM Indice"))
        Aiuto.rispondi(DialogResult.OK)
        Forme.Cle.BTTelimina.PerformClick()
        Assert.Equal(0, Aiuto.righe("SELECT * FROM Indice"))
        Assert.Equal(0, Aiuto.righe("SELECT * FROM Metadati"))
        ' Confirmed deletion removes the header, its metadata and the CLE's print folder.
        Assert.False(Directory.Exists(cartella))
    End Sub

    <Fact>
    Public Sub stampe_crea_e_apre_la_cartella()
        Aiuto.attiva(Forme.Cle)
        ' The stampe folder is created if missing and then opened.
        Forme.Cle.TSBstampe.PerformClick()
        Assert.True(Directory.Exists(Path.Combine(Application.StartupPath, "stampe")))
        Assert.Contains(Aiuto.aperti(), Function(l) l.Contains("stampe"))
    End Sub

    <Fact>
    Public Sub chiudere_cle_riporta_main()
        Aiuto.attiva(Forme.Cle)
        Forme.Cle.Close()
        ' Closing Cle brings main back.
        Assert.True(Forme.main.Visible)
    End Sub

    <Fact>
    Public Sub un_clic_sull_intestazione_di_una_lista_senza_righe_non_sceglie_nulla()
        ' This header has no metadata row, and the list shows no rows for it.
        Aiuto.esegui("INSERT INTO Indice VALUES ('01/02/2024','Lazio','12','Rieti','057','Amatrice','002','C','U','R','057002')")
        Aiuto.attiva(Forme.Cle)
        Assert.Equal(0, Forme.Cle.DTGcle.Rows.Count)
        ' Mono's grid raises no CellClick for a header; the Windows grid does, with row -1.
        Dim gestore = GetType(Cle).GetMethod("DTGcle_CellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' Row -1 stands for a header click. With no rows, it must not enable Modifica.
        gestore.Invoke(Forme.Cle, {Forme.Cle.DTGcle, New DataGridViewCellEventArgs(0, -1)})
        Assert.False(Forme.Cle.BTTmodifica.Enabled)
    End Sub

End Class
