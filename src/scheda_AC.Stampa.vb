Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class scheda_AC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scrive la scheda AC in PDF: il modulo vuoto schedaAC_1.jpg sotto la pagina e una tabella di
    ''' 40 colonne senza bordi con ogni campo (didascalia e valore). sfilestr resta il percorso del
    ''' file per BTTstampa_Click.
    ''' </summary>
    Private Sub STAMPAPDF()
        ' Zero margins on every side place the background image and the table from the page edge
        ' of an A4 sheet.
        Dim pdfdoc As New Document(PageSize.A4, 0, 0, 0, 0)
        Dim percorsoesecuzione As String = System.Windows.Forms.Application.StartupPath & "\"
        ' The first six characters of TXBid_ac name the CLE folder, so the ID must be at least six
        ' long or Substring throws. For example, ID ABCDEF012 gives
        ' stampe\CLE_ABCDEF\archivio_AC\AC_ABCDEF012.pdf under the executable's folder.
        ' FileMode.Create replaces an existing file but does not create missing folders.
        sfilestr = percorsoesecuzione & "stampe\CLE_" & TXBid_ac.Text.Substring(0, 6) & "\archivio_AC\AC_" & TXBid_ac.Text & ".pdf"
        Dim image_1 As iTextSharp.text.Image
        Dim table_1 As PdfPTable
        Dim cella As PdfPCell
        ' iTextSharp.LGPLv2.Core non chiude il file con pdfdoc.Close: lo si chiude in fondo, o la
        ' stampa seguente dello stesso file (salva stampa due volte) trova il file ancora aperto.
        Dim file_pdf As New FileStream(sfilestr, FileMode.Create)

        ' The writer binds the document to the stream and must exist before Open, so everything
        ' added afterwards goes into the file.
        PdfWriter.GetInstance(pdfdoc, file_pdf)
        pdfdoc.Open()

        image_1 = iTextSharp.text.Image.GetInstance(percorsoesecuzione & "schedaAC_1.jpg")
        image_1.ScalePercent(24)
        image_1.SetDpi(300, 300)
        ' 8 is Image.UNDERLYING, so the image is drawn beneath the content and the table lands on
        ' top of it rather than after it.
        image_1.Alignment = 8
        pdfdoc.Add(image_1)

        ' 40 columns let each riga_AC call fill exactly one row with 16 + 24 columns, and the
        ' title one row with a span of 40.
        table_1 = New PdfPTable(40)
        table_1.WidthPercentage = 83.2
        cella = New PdfPCell(New Phrase("SCHEDA AC - INFRASTRUTTURE DI ACCESSIBILITÀ/CONNESSIONE", FontFactory.GetFont("Helvetica", 11)))
        cella.Border = 0
        cella.Colspan = 40
        cella.Rowspan = 1
        ' The 60-point fixed height of the title pushes the field rows down the page.
        cella.FixedHeight = 60
        cella.VerticalAlignment = 6
        table_1.AddCell(cella)

        ' Values are taken from what the controls display, not from the fields compila saved, so a
        ' group with no choice prints an empty value.
        riga_AC(table_1, "Data compilazione", DTPdata.Text)
        riga_AC(table_1, "Regione (cod. ISTAT)", CMBregione.Text & " (" & TXBistat1.Text & ")")
        riga_AC(table_1, "Provincia (cod. ISTAT)", CMBprovincia.Text & " (" & TXBistat2.Text & ")")
        riga_AC(table_1, "Comune (cod. ISTAT)", CMBcomune.Text & " (" & TXBistat3.Text & ")")
        riga_AC(table_1, "Località abitata (cod. ISTAT)", CMBlocalità.Text & " (" & TXBistat4.Text & ")")
        riga_AC(table_1, "Tipo infrastruttura", scelta_AC(RBTtipo_1, RBTtipo_2))
        riga_AC(table_1, "Identificativo infrastruttura", TXBid_infra.Text)
        riga_AC(table_1, "Categorie strade", spunte_AC(CKBstrade1, CKBstrade2, CKBstrade3, CKBstrade4, CKBstrade5, CKBstrade6))
        riga_AC(table_1, "Larghezza sezione massima (m)", TXBlar_max.Text)
        riga_AC(table_1, "Larghezza sezione minima (m)", TXBlar_min.Text)
        riga_AC(table_1, "Lunghezza complessiva (m)", TXBlungh.Text)
        riga_AC(table_1, "Lunghezza senza aggregati e unità interferenti (m)", TXBlungh_2.Text)
        riga_AC(table_1, "Pavimentazione e percorribilità", scelta_AC(RBTpav_1, RBTpav_2, RBTpav_3, RBTpav_4))
        riga_AC(table_1, "Ostacoli e discontinuità", scelta_AC(RBTostacoli_1, RBTostacoli_2, RBTostacoli_3, RBTostacoli_4))
        riga_AC(table_1, "Numero aggregati interferenti", TXBn_aggreg.Text)
        riga_AC(table_1, "Numero unità strutturali isolate interferenti", TXBn_manuf.Text)
        riga_AC(table_1, "Ferrovie in attraversamento", TXBelem_1.Text)
        riga_AC(table_1, "Ponti e viadotti", TXBelem_2.Text)
        riga_AC(table_1, "Tunnel artificiali o naturali", TXBelem_3.Text)
        riga_AC(table_1, "Ponti e viadotti attraversanti", TXBelem_4.Text)
        riga_AC(table_1, "Muri", TXBelem_5.Text)
        riga_AC(table_1, "Pendenza massima dell'asse stradale (°)", TXBpendenza.Text)
        riga_AC(table_1, "Morfologia", scelta_AC(RBTmorf_1, RBTmorf_2, RBTmorf_3))
        riga_AC(table_1, "Ubicazione", spunte_AC(CKBubi_1, CKBubi_2))
        riga_AC(table_1, "Zona MS", scelta_AC(RBTzona_1, RBTzona_2, RBTzona_3))
        riga_AC(table_1, "Tipo instabilità", spunte_AC(CKBinst_1, CKBinst_2, CKBinst_3, CKBinst_4, CKBinst_5))
        riga_AC(table_1, "Localizzazione frana", spunte_AC(CKBlocal_1, CKBlocal_2, CKBlocal_3))
        riga_AC(table_1, "Falda", scelta_AC(RBTfalda_1, RBTfalda_2, RBTfalda_3))
        riga_AC(table_1, "Acque superficiali", scelta_AC(RBTacque_1, RBTacque_2, RBTacque_3))
        riga_AC(table_1, "Rischio PAI", scelta_AC(RBTr_1, RBTr_2, RBTr_3, RBTr_4))
        riga_AC(table_1, "Area alluvionabile", scelta_AC(RBTalluvio_sì, RBTalluvio_no))
        riga_AC(table_1, "Codice scheda", TXBid_ac.Text)
        ' Only the exact text "ok" prints Sì. IIf returns an Object, which is converted to String
        ' for riga_AC.
        riga_AC(table_1, "Scheda completa", IIf(TXBcheck.Text = "ok", "Sì", "No"))

        pdfdoc.Add(table_1)
        pdfdoc.Close()
        file_pdf.Close()
    End Sub

    ''' <summary>Una riga della stampa: la didascalia su 16 colonne, il valore sulle altre 24.</summary>
    Private Sub riga_AC(ByVal table_1 As PdfPTable, ByVal didascalia As String, ByVal valore As String)
        Dim cella As PdfPCell
        ' Captions use Helvetica 8 and values Helvetica 9, both left aligned (0) and borderless so
        ' the form image shows through.
        cella = New PdfPCell(New Phrase(didascalia, FontFactory.GetFont("Helvetica", 8)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(valore, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 24
        cella.Rowspan = 1
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
    End Sub

    ''' <summary>Il testo dell'opzione scelta del gruppo, "" se nessuna.</summary>
    Private Function scelta_AC(ByVal ParamArray opzioni() As RadioButton) As String
        ' The result starts empty and takes the Text of each checked button without stopping. With
        ' none checked it stays "", and with more than one checked the last one wins.
        scelta_AC = ""
        For Each rbt As RadioButton In opzioni
            If rbt.Checked Then scelta_AC = rbt.Text
        Next
    End Function

    ''' <summary>I testi delle caselle spuntate, separati da "; ".</summary>
    Private Function spunte_AC(ByVal ParamArray caselle() As CheckBox) As String
        spunte_AC = ""
        For Each ckb As CheckBox In caselle
            ' Checked is also true for Indeterminate, so such boxes print as ticked. For example,
            ' ticked boxes "A " and "C" give "A; C", because each text is trimmed and the
            ' separator is added only after the first.
            If ckb.Checked Then spunte_AC = spunte_AC & IIf(spunte_AC = "", "", "; ") & Trim(ckb.Text)
        Next
    End Function

End Class
