Imports System.IO
Imports iTextSharp.text ' libreria itextsharp
Imports iTextSharp.text.pdf

Partial Public Class Edifici_strategici
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds one filled survey-form PDF for every row of DTGnascosto. The scanned form lies under
    ''' the page, and a borderless table places each value over its box using column spans and fixed
    ''' row heights. Nothing here measures the image, so positions are fixed numbers. Changing one
    ''' span or height moves every cell that follows it.
    ''' </summary>
    Private Sub recupero_dati()
        ' Every variable is declared once, outside the loop, and each one is assigned again for
        ' every grid row before use, so these never carry one row's values into the next.
        Dim data_es As String, regione, provincia, comune, località As String
        Dim local_agg, evento1, evento2, evento3 As String
        ' interv is an Integer flag, while interv_ann, read beside it, stays a String and prints
        ' as the grid shows it.
        Dim cod_reg, cod_prov, cod_com, cod_local As String, interv As Integer, interv_ann As String
        Dim ID_aggr, ID_unit, ID_area, ID_edif, uso_att, uso_orig, ID_infra_a, ID_infra_b, ID_infra_c, ID_infra_d As String
        Dim ID_ES, denom, indirizzo, civico As String
        ' The Strings hold values printed as typed. The Integers hold flags, choice codes and
        ' counts, which either pick a box to mark or print as digits.
        Dim verif_sism, pr_pubb, pr_priv As Integer

        Dim anno_cost, anno_prog As String
        Dim data_ev1, data_ev2, data_ev3, tipo1, tipo2, tipo3 As String
        Dim cord_cat, specialis, vol_unico, strutt_ver, tipo_mur As Integer
        Dim zona_ms, ubic_sopra, ubic_sotto, sopraelev, pilastri, pilotis As Integer
        Dim alt_totale As Integer
        ' Choice codes are later compared with text such as "1" or "3". VB turns that text into a
        ' number before comparing, so the Integer 3 equals "3".
        Dim superf_m, isolato, fronte, spec, alt_piano, n_piani, esp_pers, esp_ore, posizio, esp_mes, n_interr, danno, stato_man As Integer, morf As Integer, pai As Integer, alluvio As Integer
        Dim frana_ar, frana_mon, frana_val As Integer
        Dim emerg_1n, emerg_2n, emerg_3n, emerg_4n, emerg_5n, emerg_6n As Integer
        Dim interv_1, interv_2, interv_3, interv_4, interv_5, interv_6, interv_7 As Integer
        Dim inst_fran, inst_liq, inst_fag, inst_ced, inst_cav As Integer


        ' Each grid row gets its own Document and its own PDF file. With an empty grid the loop
        ' body never runs and no file is written.
        For i = 0 To DTGnascosto.Rows.Count - 1

            ' Values are fetched by column name. A name missing from the hidden grid throws and
            ' ends the run at that row; files already written for earlier rows remain.
            data_es = DTGnascosto.Item("data_es", i).FormattedValue
            ' FormattedValue is the text the grid would display, so each String here is the grid's
            ' rendering of the field, not the raw database value.
            regione = DTGnascosto.Item("regione", i).FormattedValue
            cod_reg = DTGnascosto.Item("cod_reg", i).FormattedValue
            provincia = DTGnascosto.Item("provincia", i).FormattedValue
            cod_prov = DTGnascosto.Item("cod_prov", i).FormattedValue
            comune = DTGnascosto.Item("comune", i).FormattedValue
            cod_com = DTGnascosto.Item("cod_com", i).FormattedValue
            località = DTGnascosto.Item("località", i).FormattedValue
            cod_local = DTGnascosto.Item("cod_local", i).FormattedValue
            ' local_agg is read from the grid column named sezione.
            local_agg = DTGnascosto.Item("sezione", i).FormattedValue
            ' ID_aggr keeps its full text; only its first twelve characters reach the page, split
            ' further down.
            ID_aggr = DTGnascosto.Item("ID_aggr", i).FormattedValue
            ID_unit = DTGnascosto.Item("ID_unit", i).FormattedValue
            ID_area = DTGnascosto.Item("ID_area", i).FormattedValue
            ID_infra_a = DTGnascosto.Item("ID_infra_a", i).FormattedValue
            ID_infra_b = DTGnascosto.Item("ID_infra_b", i).FormattedValue
            ID_infra_c = DTGnascosto.Item("ID_infra_c", i).FormattedValue
            ID_infra_d = DTGnascosto.Item("ID_infra_d", i).FormattedValue
            ' indirizzo, civico and denom go to their own spans in the two address rows further
            ' down.
            indirizzo = DTGnascosto.Item("indirizzo", i).FormattedValue
            civico = DTGnascosto.Item("civico", i).FormattedValue
            denom = DTGnascosto.Item("denom", i).FormattedValue
            ' From here on the target variables are Integer, so each FormattedValue is converted
            ' implicitly. Boolean True becomes -1 and False becomes 0, and numeric text becomes
            ' its number. Text that is not a number, including an empty cell, throws
            ' InvalidCastException.
            isolato = DTGnascosto.Item("isolato", i).FormattedValue
            posizio = DTGnascosto.Item("posizio", i).FormattedValue
            fronte = DTGnascosto.Item("fronte", i).FormattedValue
            spec = DTGnascosto.Item("spec", i).FormattedValue
            specialis = DTGnascosto.Item("specialis", i).FormattedValue
            n_piani = DTGnascosto.Item("n_piani", i).FormattedValue
            n_interr = DTGnascosto.Item("n_interr", i).FormattedValue
            alt_piano = DTGnascosto.Item("alt_piano", i).FormattedValue
            ' n_piani, alt_totale and superf_m print as digits. The choice codes around them only
            ' choose a box.
            alt_totale = DTGnascosto.Item("alt_totale", i).FormattedValue
            vol_unico = DTGnascosto.Item("vol_unico", i).FormattedValue
            superf_m = DTGnascosto.Item("superf_m", i).FormattedValue
            strutt_ver = DTGnascosto.Item("strutt_ver", i).FormattedValue
            tipo_mur = DTGnascosto.Item("tipo_mur", i).FormattedValue
            cord_cat = DTGnascosto.Item("cord_cat", i).FormattedValue
            pilastri = DTGnascosto.Item("pilastri", i).FormattedValue
            pilotis = DTGnascosto.Item("pilotis", i).FormattedValue
            sopraelev = DTGnascosto.Item("sopraelev", i).FormattedValue
            danno = DTGnascosto.Item("danno", i).FormattedValue
            stato_man = DTGnascosto.Item("stato_man", i).FormattedValue
            pr_pubb = DTGnascosto.Item("pr_pubb", i).FormattedValue
            pr_priv = DTGnascosto.Item("pr_priv", i).FormattedValue
            morf = DTGnascosto.Item("morf", i).FormattedValue
            ubic_sotto = DTGnascosto.Item("ubic_sotto", i).FormattedValue
            ubic_sopra = DTGnascosto.Item("ubic_sopra", i).FormattedValue
            zona_ms = DTGnascosto.Item("zona_ms", i).FormattedValue
            inst_fran = DTGnascosto.Item("inst_fran", i).FormattedValue
            inst_liq = DTGnascosto.Item("inst_liq", i).FormattedValue
            inst_fag = DTGnascosto.Item("inst_fag", i).FormattedValue
            inst_ced = DTGnascosto.Item("inst_ced", i).FormattedValue
            inst_cav = DTGnascosto.Item("inst_cav", i).FormattedValue
            frana_ar = DTGnascosto.Item("frana_ar", i).FormattedValue
            frana_mon = DTGnascosto.Item("frana_mon", i).FormattedValue
            frana_val = DTGnascosto.Item("frana_val", i).FormattedValue
            pai = DTGnascosto.Item("pai", i).FormattedValue
            alluvio = DTGnascosto.Item("alluvio", i).FormattedValue
            ' ID_edif goes into a String, so the later tests against "001", "002" and "003" are
            ' exact text matches.
            ID_edif = DTGnascosto.Item("ID_edif", i).FormattedValue

            ' The grid columns emerg_1 to emerg_6 load into emerg_1n to emerg_6n.
            emerg_1n = DTGnascosto.Item("emerg_1", i).FormattedValue
            emerg_2n = DTGnascosto.Item("emerg_2", i).FormattedValue
            emerg_3n = DTGnascosto.Item("emerg_3", i).FormattedValue
            emerg_4n = DTGnascosto.Item("emerg_4", i).FormattedValue
            emerg_5n = DTGnascosto.Item("emerg_5", i).FormattedValue
            emerg_6n = DTGnascosto.Item("emerg_6", i).FormattedValue
            ' Usage, years and event fields stay text and are printed unchanged.
            uso_orig = DTGnascosto.Item("uso_orig", i).FormattedValue
            uso_att = DTGnascosto.Item("uso_att", i).FormattedValue
            anno_prog = DTGnascosto.Item("anno_prog", i).FormattedValue
            anno_cost = DTGnascosto.Item("anno_cost", i).FormattedValue
            esp_pers = DTGnascosto.Item("esp_pers", i).FormattedValue
            esp_ore = DTGnascosto.Item("esp_ore", i).FormattedValue
            esp_mes = DTGnascosto.Item("esp_mes", i).FormattedValue
            interv = DTGnascosto.Item("interv", i).FormattedValue
            interv_ann = DTGnascosto.Item("interv_ann", i).FormattedValue
            interv_1 = DTGnascosto.Item("interv_1", i).FormattedValue
            interv_2 = DTGnascosto.Item("interv_2", i).FormattedValue
            interv_3 = DTGnascosto.Item("interv_3", i).FormattedValue
            interv_4 = DTGnascosto.Item("interv_4", i).FormattedValue
            interv_5 = DTGnascosto.Item("interv_5", i).FormattedValue
            interv_6 = DTGnascosto.Item("interv_6", i).FormattedValue
            interv_7 = DTGnascosto.Item("interv_7", i).FormattedValue
            ' The event columns are named evento_1, data_ev_1, tipo_1 and so on, with an
            ' underscore before the digit.
            evento1 = DTGnascosto.Item("evento_1", i).FormattedValue
            data_ev1 = DTGnascosto.Item("data_ev_1", i).FormattedValue
            tipo1 = DTGnascosto.Item("tipo_1", i).FormattedValue
            evento2 = DTGnascosto.Item("evento_2", i).FormattedValue
            data_ev2 = DTGnascosto.Item("data_ev_2", i).FormattedValue
            tipo2 = DTGnascosto.Item("tipo_2", i).FormattedValue
            evento3 = DTGnascosto.Item("evento_3", i).FormattedValue
            data_ev3 = DTGnascosto.Item("data_ev_3", i).FormattedValue
            tipo3 = DTGnascosto.Item("tipo_3", i).FormattedValue
            ' verif_sism is an Integer code; the tests further down map 1 to 3 to three boxes and
            ' 0 to none.
            verif_sism = DTGnascosto.Item("verif_sism", i).FormattedValue
            ' ID_ES is read last because here it only names the output file built next.
            ID_ES = DTGnascosto.Item("ID_ES", i).FormattedValue

            ' Zero margins on all four sides measure both the image and the table from the page
            ' edge. Any margin here would shift every value away from its box.
            Dim doc As New iTextSharp.text.Document(PageSize.A4, 0, 0, 0, 0)
            ' Application.StartupPath is the folder that holds the executable, not the current
            ' directory, so the scans and the output tree are found relative to the program.
            Dim percorso As String = Application.StartupPath
            ' Output goes to <startup folder>\stampe\CLE_<text of
            ' Cle.TXBid_CLE>\archivio_ES\ES_<ID_ES>.pdf; with ID_ES "12" and the text "7" that is
            ' ...\stampe\CLE_7\archivio_ES\ES_12.pdf. ID_ES is placed in the file name as it
            ' stands, so a character not allowed in Windows file names makes FileStream fail.
            sfilestr = percorso & "\stampe\CLE_" & Cle.TXBid_CLE.Text & "\archivio_ES\ES_" & ID_ES & ".pdf"

            ' Both scans are read from the application folder. Image.GetInstance throws if the
            ' file is missing or is not a readable image.
            Dim intes As String = percorso & "\schedaES_1.jpg"
            Dim intes2 As String = percorso & "\schedaES_2.jpg"

            ' FileMode.Create replaces an existing file of the same name, so two rows with the
            ' same ID_ES leave only the later row's form. The archivio_ES folder must already
            ' exist, because FileStream does not create folders and throws
            ' DirectoryNotFoundException. The writer is attached before Open so that it receives
            ' everything added to the document.
            Dim flusso As New FileStream(sfilestr, FileMode.Create)
            ' The writer returned here is not kept. The Document holds it as a listener, which is
            ' enough for Open, Add and Close to reach the stream.
            PdfWriter.GetInstance(doc, flusso)
            ' Adding content to an iTextSharp Document before Open throws, so the image and table
            ' are added only after this call.
            doc.Open()

            ' The scan is loaded again for each row, so every PDF carries its own copy of the
            ' image.
            Dim logo As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(intes)
            ' iTextSharp takes an image's width as its pixel count in points, so 24% gives 0.24 pt
            ' per pixel, which equals 72/300. A 300 dpi scan therefore prints at its physical
            ' size. For example, an A4 sheet scanned 2480 pixels wide becomes 2480 × 0.24 ≈ 595
            ' pt, the full page width. A scan at another resolution would change the size that
            ' every row height and column span below was tuned against.
            logo.ScalePercent(24)
            ' SetDpi records 300 dpi as the image's resolution; the printed size stays the one
            ' ScalePercent set.
            logo.SetDpi(300, 300)
            ' UNDERLYING draws the image beneath later content, so the table's text lands on top
            ' of the scanned form instead of being covered by it.
            logo.Alignment = iTextSharp.text.Image.UNDERLYING
            ' The scan is added before the table, so it is already on the page when the values are
            ' laid over it.
            doc.Add(logo)

            ' Forty equal relative columns form the placement grid, and every horizontal position
            ' below is a count of these columns. A cell's colspan is its width in grid units.
            ' Cells flow left to right and wrap to a new row once forty columns are filled.
            Dim schede2 As New iTextSharp.text.pdf.PdfPTable(40)
            ' On A4 (595 pt wide) with no margins, the table is 595 × 0.832 ≈ 495 pt wide, so each
            ' grid column is about 12.4 pt (4.4 mm). A PdfPTable is centred by default, which
            ' leaves about 50 pt on either side.
            schede2.WidthPercentage = 83.2

            ' cella8 is one variable reused for every cell. Each New makes a separate cell, and
            ' reassigning the variable leaves cells already added unchanged. Helvetica and
            ' ZapfDingbats are standard PDF fonts, so GetFont needs no font file.
            Dim cella8 As New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            ' A zero border means the table draws only the values; every line on the page comes
            ' from the scan.
            cella8.Border = 0
            cella8.Colspan = 40
            ' Rowspan 1 on every cell keeps each band a single table row, so the fixed heights add
            ' up row by row from the table's top edge.
            cella8.Rowspan = 1
            ' A full-width empty spacer 129 pt tall (about 45.5 mm) moves the first row of values
            ' down past the heading of the scanned form. Vertical placement has no other anchor,
            ' so this height sets where every following row falls.
            cella8.FixedHeight = 129
            schede2.AddCell(cella8)

            ' The survey-date row has a 13-column indent, date parts of 3, 3 and 9 columns, then a
            ' 12-column filler: 13 + 3 + 3 + 9 + 12 = 40. The day box starts about 161 pt inside
            ' the table, about 211 pt from the page's left edge.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            ' 14.5 pt is about 5.1 mm, matched to this band of boxes on the form. The other
            ' heights below (14, 13, 12.8, 12.7, 12.6) are matched band by band in the same way,
            ' and changing any one shifts all rows beneath it.
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            ' The date is cut by position, not parsed. Characters 0-1 go to the first box, 3-4 to
            ' the second and 6-9 to the third, and the separators at positions 2 and 5 are
            ' dropped. Text shaped like dd/mm/yyyy fits. Anything shorter than 10 characters, an
            ' empty cell included, throws ArgumentOutOfRangeException, which ends the loop at that
            ' row; files written for earlier rows remain.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_es.Substring(0, 2), FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 14.5
            ' HorizontalAlignment 0 is Element.ALIGN_LEFT and 2 is Element.ALIGN_RIGHT. Right
            ' alignment, used for codes and numbers, pushes the text against the right edge of its
            ' span.
            cella8.HorizontalAlignment() = 0
            schede2.AddCell(cella8)

            ' The month box starts 16 columns in, about 198 pt from the table's left edge and
            ' about 248 pt from the page's.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_es.Substring(3, 2), FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 14.5
            cella8.HorizontalAlignment() = 0
            schede2.AddCell(cella8)

            ' The year takes 9 columns, about 111 pt, and is left-aligned, so its four digits
            ' start at the box's left edge.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_es.Substring(6, 4), FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 14.5
            cella8.HorizontalAlignment() = 0
            schede2.AddCell(cella8)

            ' This 12-column filler completes the 40 columns, so the next cell opens a new row.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 12
            cella8.Rowspan = 1
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            ' This indent opens the region row, which begins 129 + 14.5 = 143.5 pt below the
            ' table's top edge. The province row below it begins at 157.5 pt.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' The name is left-aligned across 16 columns, about 198 pt. Longer text wraps inside
            ' the cell, and the fixed 14 pt height cuts off whatever does not fit.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(regione, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 0
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' The region code sits right-aligned in a 3-column box, about 37 pt wide, just after
            ' the name.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(cod_reg, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' The province name uses the region row's spans: 16 columns left-aligned, with the
            ' code right-aligned in 3.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(provincia, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 0
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(cod_prov, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' The comune name and code use the same spans again.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(comune, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 0
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(cod_com, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            ' This Phrase has no font, so iTextSharp's default applies. With no text and a fixed
            ' height, this changes nothing on the page.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(""))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' The locality name uses the same 16-column span as the three names above.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(località, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 0
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' The locality code gets 5 columns, about 62 pt, wider than the 3-column codes above.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(cod_local, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' local_agg is right-aligned in 33 columns, so its text ends about 408 pt inside the
            ' table. The 7-column filler then closes the row: 33 + 7 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(local_agg, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 33
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' ID_aggr is split by position into two boxes: characters 0-9 fill the 25-column box
            ' and characters 10-11 the 3-column box beside it. The id must be at least 12
            ' characters long or Substring throws. Characters after the twelfth are not printed.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ID_aggr.Substring(0, 10), FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 25
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ID_aggr.Substring(10, 2), FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 12
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' ID_unit, and ID_area below it, each take a row of their own: 25 right-aligned
            ' columns, about 309 pt, plus a 15-column filler.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ID_unit, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 25
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 15
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ID_area, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 25
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 15
            cella8.Rowspan = 1
            cella8.FixedHeight = 14
            schede2.AddCell(cella8)

            ' The four ID_infra values fill two rows of 25 + 15 columns, a and b on the first and
            ' c and d on the second, all right-aligned. This makes the b and d values end at the
            ' table's right edge.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ID_infra_a, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 25
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ID_infra_b, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 15
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ID_infra_c, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 25
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ID_infra_d, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 15
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            ' The address row has a 13-column indent, 18 left-aligned columns for indirizzo and 9
            ' for civico: 13 + 18 + 9 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            ' An address wider than 18 columns, about 223 pt, wraps, and the fixed 14.5 pt height
            ' cuts off the second line.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(indirizzo, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 18
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 0
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(civico, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 2
            ' VerticalAlignment 5 is Element.ALIGN_MIDDLE, which centres the house number
            ' vertically in its 14.5 pt cell.
            cella8.VerticalAlignment = 5
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            ' The name row keeps the 13-column indent and gives the remaining 27 columns, about
            ' 334 pt, to denom.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(denom, FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0

            cella8.Colspan = 27
            cella8.Rowspan = 1
            cella8.HorizontalAlignment() = 0
            cella8.FixedHeight = 14.5
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 40
            cella8.Rowspan = 1
            ' A full-width gap of 17.5 pt (about 6.2 mm) skips a band of the form that has nothing
            ' to fill.
            cella8.FixedHeight = 17.5
            schede2.AddCell(cella8)

            ' This pair and the posizio triple below share one 13 pt row: 12 + 2 + 7 + 4 + 5 + 10
            ' = 40.
            Dim edificio_isolato As String
            Dim edificio_aggregato As String
            ' A checked flag arrives as -1, the Integer value of True. VB converts the string "-1"
            ' and compares it numerically. Any value other than -1, including 0, marks the second
            ' box, so one box of the pair is always marked.
            If isolato = "-1" Then
                ' In ZapfDingbats the letter l draws a filled circle, which marks a single-choice
                ' box. A plain space prints nothing.
                edificio_isolato = "l"
                edificio_aggregato = " "
            Else
                edificio_isolato = " "
                ' The leading space nudges the circle right inside its cell so it sits over the
                ' printed box. The number of leading spaces in each mark string is per-box
                ' positioning and carries no meaning.
                edificio_aggregato = " l"
            End If

            ' The blank 12-column lead-in puts the first circle's cell about 149 pt from the
            ' table's left edge.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 12
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            ' A 2-column cell, about 25 pt, holds a 6 pt circle, so where the mark falls inside
            ' the cell depends only on its leading spaces.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(edificio_isolato, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(edificio_aggregato, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            Dim roc_1 As String
            Dim roc_2 As String
            Dim roc_3 As String
            ' posizio is a single choice among three boxes: 1, 2 or 3 marks that box and 0 leaves
            ' all three empty. Only these four codes are mapped.
            If posizio = "1" Then
                roc_1 = "l"
                roc_2 = " "
                roc_3 = " "
            ElseIf posizio = "2" Then
                roc_1 = " "
                ' With posizio 2 this is the only circle in the triple, and the other two cells
                ' print a single space.
                roc_2 = "l"
                roc_3 = " "
            ElseIf posizio = "3" Then
                roc_1 = " "
                roc_2 = " "
                roc_3 = " l"
            ElseIf posizio = "0" Then
                roc_1 = " "
                roc_2 = " "
                roc_3 = " "
            End If

            ' The three posizio cells are 4, 5 and 10 columns wide and follow the isolato pair in
            ' the same row.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(roc_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(roc_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(roc_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 10
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            Dim facciata_1 As String
            Dim facciata_2 As String
            ' For fronte, -1 marks the first circle and any other value the second; the leading
            ' spaces set each mark over its box.
            If fronte = "-1" Then
                facciata_1 = "   l"
                facciata_2 = " "

            Else
                facciata_1 = " "
                facciata_2 = "    l"
            End If

            ' The fronte row is 30 + 2 + 8 = 40. The 30-column lead-in puts the pair about 371 pt
            ' in, in the right part of the row.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 30
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(facciata_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(facciata_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim spec_1 As String
            Dim spec_2 As String
            ' For spec, -1 marks the first circle and any other value, 0 included, the second.
            If spec = "-1" Then
                spec_1 = "l"
                spec_2 = " "
            Else
                spec_1 = " "
                spec_2 = " l"
            End If
            ' The spec pair and the four specialis cells share one 12.7 pt row: 12 + 2 + 7 + 3 + 4
            ' + 8 + 4 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 12
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(spec_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(spec_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim specialis_1 As String
            Dim specialis_2 As String
            Dim specialis_3 As String
            Dim specialis_4 As String
            ' specialis is a single choice among four boxes: codes 1 to 4 mark one box and 0 marks
            ' none.
            If specialis = "1" Then
                ' With specialis 1 the circle has no leading space and sits at the left edge of
                ' the 3-column first cell; the other three cells print a space.
                specialis_1 = "l"
                specialis_2 = " "
                specialis_3 = " "
                specialis_4 = " "
            ElseIf specialis = "2" Then
                specialis_1 = " "
                ' With specialis 2 the four leading spaces move the circle toward the middle of
                ' its 4-column cell.
                specialis_2 = "    l"
                specialis_3 = " "
                specialis_4 = " "
            ElseIf specialis = "3" Then
                specialis_1 = " "
                specialis_2 = " "
                specialis_3 = "l"
                specialis_4 = " "
            ElseIf specialis = "4" Then
                specialis_1 = " "
                specialis_2 = " "
                specialis_3 = " "
                specialis_4 = " l"
            ElseIf specialis = "0" Then
                specialis_1 = " "
                specialis_2 = " "
                specialis_3 = " "
                specialis_4 = " "
            End If
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(specialis_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(specialis_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(specialis_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(specialis_4, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim n_p1 As String
            ' The Integer becomes its decimal text, so 0 prints as "0" rather than leaving the box
            ' blank. It is set in Helvetica 8, one point smaller than the header fields.
            n_p1 = n_piani
            ' n_piani is right-aligned in 14 columns, so its digits end about 173 pt from the
            ' table's left edge. The row goes on with a 14-column blank and the n_interr boxes: 14
            ' + 14 + 2 + 2 + 2 + 6 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(n_p1, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 14
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            ' This blank separates the floor count from the n_interr boxes.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
            cella8.Border = 0
            cella8.Colspan = 14
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim n_interr1 As String
            Dim n_interr2 As String
            Dim n_interr3 As String
            Dim n_interr4 As String
            ' n_interr is a single choice: 1 to 4 marks one of four narrow boxes and 0 leaves them
            ' empty. The first three cells are two columns wide, about 25 pt each.
            If n_interr = "1" Then
                n_interr1 = "l"
                n_interr2 = " "
                n_interr3 = " "
                n_interr4 = " "
            ElseIf n_interr = "2" Then
                n_interr1 = " "
                n_interr2 = "l"
                n_interr3 = " "
                n_interr4 = " "
            ElseIf n_interr = "3" Then
                n_interr1 = " "
                n_interr2 = " "
                n_interr3 = "l"
                n_interr4 = " "
            ElseIf n_interr = "4" Then
                n_interr1 = " "
                n_interr2 = " "
                n_interr3 = " "
                n_interr4 = "l"
            ElseIf n_interr = "0" Then
                n_interr1 = " "
                n_interr2 = " "
                n_interr3 = " "
                n_interr4 = " "
            End If
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(n_interr1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(n_interr2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(n_interr3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            ' The last n_interr cell is 6 columns wide and ends the row.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(n_interr4, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 6
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim alt_1 As String
            Dim alt_2 As String
            Dim alt_3 As String
            Dim alt_4 As String
            ' alt_piano is a single choice among four boxes: codes 1 to 4 mark one of them and 0
            ' marks none.
            If alt_piano = "1" Then
                alt_1 = " l"
                alt_2 = " "
                alt_3 = " "
                alt_4 = " "
            ElseIf alt_piano = "2" Then
                alt_1 = " "
                alt_2 = "l"
                alt_3 = " "
                alt_4 = " "
            ElseIf alt_piano = "3" Then
                alt_1 = " "
                alt_2 = " "
                alt_3 = "     l"
                alt_4 = " "
            ElseIf alt_piano = "4" Then
                alt_1 = " "
                alt_2 = " "
                alt_3 = " "
                alt_4 = " l"
            ElseIf alt_piano = "0" Then
                alt_1 = " "
                alt_2 = " "
                alt_3 = " "
                alt_4 = " "
            End If

            ' The four alt_piano boxes and alt_totale share a row: 9 + 3 + 3 + 4 + 17 + 2 + 2 =
            ' 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(alt_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(alt_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(alt_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            ' The fourth alt_piano cell spans 17 columns, which puts alt_totale at columns 37 and
            ' 38, near the right edge.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(alt_4, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 17
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim alt_t As String
            ' alt_totale is converted to digits the same way, 0 included. It prints right-aligned
            ' in a two-column span of about 25 pt.
            alt_t = alt_totale
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(alt_t, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            ' A final 2-column blank closes the row after alt_totale.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim unico_1 As String
            Dim unico_2 As String
            ' For vol_unico, -1 marks the first circle and any other value the second.
            If vol_unico = "-1" Then
                unico_1 = " l"
                unico_2 = " "
            Else
                unico_1 = " "
                unico_2 = "l"
            End If
            ' The vol_unico pair follows a 9-column lead-in, in cells 3 and 24 columns wide.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(unico_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(unico_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 24
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            ' superf_m is an Integer passed straight to Phrase, and the implicit conversion turns
            ' it into digits, so 0 prints as "0".
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(superf_m, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 24
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            Dim strutt_ver1 As String
            Dim strutt_ver2 As String
            Dim strutt_ver3 As String
            Dim strutt_ver4 As String
            Dim strutt_ver5 As String
            Dim strutt_ver6 As String
            Dim strutt_ver7 As String

            ' strutt_ver is a single choice among seven boxes: codes 1 to 7 mark one of them and 0
            ' marks none. The cells' spans (3, 3, 4, 4, 7, 3, 8) follow the uneven spacing of the
            ' boxes on the form.
            If strutt_ver = "1" Then
                strutt_ver1 = " l"
                strutt_ver2 = " "
                strutt_ver3 = " "
                strutt_ver4 = " "
                strutt_ver5 = " "
                strutt_ver6 = " "
                strutt_ver7 = " "

            ElseIf strutt_ver = "2" Then
                strutt_ver1 = " "
                strutt_ver2 = "l"
                strutt_ver3 = " "
                strutt_ver4 = " "
                strutt_ver5 = " "
                strutt_ver6 = " "
                strutt_ver7 = " "
            ElseIf strutt_ver = "3" Then
                strutt_ver1 = " "
                strutt_ver2 = " "
                strutt_ver3 = "  l"
                strutt_ver4 = " "
                strutt_ver5 = " "
                strutt_ver6 = " "
                strutt_ver7 = " "
            ElseIf strutt_ver = "4" Then
                strutt_ver1 = " "
                strutt_ver2 = " "
                strutt_ver3 = " "
                ' With strutt_ver 4 the five leading spaces move the circle into the middle of its
                ' 4-column cell; the other six cells print a space.
                strutt_ver4 = "     l"
                strutt_ver5 = " "
                strutt_ver6 = " "
                strutt_ver7 = " "
            ElseIf strutt_ver = "5" Then
                strutt_ver1 = " "
                strutt_ver2 = " "
                strutt_ver3 = " "
                strutt_ver4 = " "
                strutt_ver5 = "    l"
                strutt_ver6 = " "
                strutt_ver7 = " "
            ElseIf strutt_ver = "6" Then
                strutt_ver1 = " "
                strutt_ver2 = " "
                strutt_ver3 = " "
                strutt_ver4 = " "
                strutt_ver5 = " "
                strutt_ver6 = "      l"
                strutt_ver7 = " "
            ElseIf strutt_ver = "7" Then
                strutt_ver1 = " "
                strutt_ver2 = " "
                strutt_ver3 = " "
                strutt_ver4 = " "
                strutt_ver5 = " "
                strutt_ver6 = " "
                strutt_ver7 = "    l"
            ElseIf strutt_ver = "0" Then
                strutt_ver1 = " "
                strutt_ver2 = " "
                strutt_ver3 = " "
                strutt_ver4 = " "
                strutt_ver5 = " "
                strutt_ver6 = " "
                strutt_ver7 = " "
            End If

            ' The seven strutt_ver cells follow the same 9-column lead-in as the boxes in the rows
            ' above.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(strutt_ver1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(strutt_ver2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(strutt_ver3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(strutt_ver4, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(strutt_ver5, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(strutt_ver6, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(strutt_ver7, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim tipo_mur1 As String
            Dim tipo_mur2 As String
            Dim tipo_mur3 As String
            ' tipo_mur is a single choice: 1 to 3 marks one of three boxes and 0 marks none.
            If tipo_mur = "1" Then
                tipo_mur1 = " l"
                tipo_mur2 = " "
                tipo_mur3 = " "
            ElseIf tipo_mur = "2" Then
                tipo_mur1 = " "
                tipo_mur2 = "l"
                tipo_mur3 = " "
            ElseIf tipo_mur = "3" Then
                tipo_mur1 = " "
                tipo_mur2 = " "
                tipo_mur3 = "  l"
            ElseIf tipo_mur = "0" Then
                tipo_mur1 = " "
                tipo_mur2 = " "
                tipo_mur3 = " "
            End If
            ' The three tipo_mur cells follow a 9-column lead-in, and the cord_cat pair comes
            ' straight after them.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(tipo_mur1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(tipo_mur2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(tipo_mur3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 15
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim cord_cat1 As String
            Dim cord_cat2 As String
            ' For cord_cat, -1 marks the first circle and any other value the second. The six
            ' leading spaces move the first mark well into its 3-column cell.
            If cord_cat = "-1" Then
                cord_cat1 = "      l"
                cord_cat2 = " "
            Else
                cord_cat1 = " "
                cord_cat2 = "    l"
            End If
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(cord_cat1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(cord_cat2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim pilastri1 As String
            Dim pilastri2 As String
            ' For pilastri, -1 marks the first circle and any other value the second.
            If pilastri = "-1" Then
                pilastri1 = " l"
                pilastri2 = " "
            Else
                pilastri1 = " "
                pilastri2 = "l"
            End If
            ' pilastri, pilotis and sopraelev share one row: 9 + 3 + 11 + 2 + 10 + 2 + 3 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(pilastri1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(pilastri2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim pilotis1 As String
            Dim pilotis2 As String
            ' For pilotis, -1 marks the first circle and any other value the second.
            If pilotis = "-1" Then
                pilotis1 = "l"
                pilotis2 = " "
            Else
                pilotis1 = " "
                pilotis2 = "l"
            End If
            ' The pilotis cells are 2 and 10 columns wide and follow directly after the pilastri
            ' pair.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(pilotis1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(pilotis2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 10
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim sopraelev1 As String
            Dim sopraelev2 As String
            ' For sopraelev, -1 marks the first circle and any other value the second.
            If sopraelev = "-1" Then
                sopraelev1 = "l"
                sopraelev2 = " "
            Else
                sopraelev1 = " "
                sopraelev2 = "l"
            End If
            ' The sopraelev pair closes the row with cells 2 and 3 columns wide.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(sopraelev1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(sopraelev2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim danno_1 As String
            Dim danno_2 As String
            Dim danno_3 As String
            Dim danno_4 As String
            ' danno is a single choice: 1 to 4 marks one of four boxes and 0 marks none.
            If danno = "1" Then
                ' With danno 1 the circle sits three spaces into the first cell, and the other
                ' three cells print a space.
                danno_1 = "   l"
                danno_2 = " "
                danno_3 = " "
                danno_4 = " "
            ElseIf danno = "2" Then
                danno_1 = " "
                danno_2 = "   l"
                danno_3 = " "
                danno_4 = " "
            ElseIf danno = "3" Then
                danno_1 = " "
                danno_2 = " "
                danno_3 = " l"
                danno_4 = " "
            ElseIf danno = "4" Then
                danno_1 = " "
                danno_2 = " "
                danno_3 = " "
                danno_4 = " l"
            ElseIf danno = "0" Then
                danno_1 = " "
                danno_2 = " "
                danno_3 = " "
                danno_4 = " "
            End If
            ' danno and stato_man share one row: 6 + 4 + 5 + 3 + 11 + 3 + 4 + 4 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 6
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(danno_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(danno_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(danno_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(danno_4, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            Dim stato_man1 As String
            Dim stato_man2 As String
            Dim stato_man3 As String
            ' stato_man is a single choice: 1 to 3 marks one of three boxes and 0 marks none.
            If stato_man = "1" Then
                stato_man1 = "l"
                stato_man2 = " "
                stato_man3 = " "
            ElseIf stato_man = "2" Then
                stato_man1 = " "
                stato_man2 = " l"
                stato_man3 = " "
            ElseIf stato_man = "3" Then
                stato_man1 = " "
                stato_man2 = " "
                stato_man3 = "  l"
            ElseIf stato_man = "0" Then
                stato_man1 = " "
                stato_man2 = " "
                stato_man3 = " "
            End If
            ' The stato_man cells follow straight after the 11-column danno_4 cell.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(stato_man1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(stato_man2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(stato_man3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.7
            schede2.AddCell(cella8)
            Dim proprietà_pubb As String
            ' With pr_pubb -1 the check mark prints two spaces into its cell; any other value
            ' prints a space.
            If pr_pubb = "-1" Then
                ' In ZapfDingbats the digit 3 draws a check mark, used for boxes that can be
                ' ticked independently. Tick cells use 8 pt where the circles use 6 pt. Public and
                ' private ownership are tested separately, so both, one or neither may be ticked.
                proprietà_pubb = "  3"
            Else
                proprietà_pubb = " "
            End If
            Dim proprietà_priv As String
            If pr_priv = "-1" Then
                ' The private tick has no leading space, so it sits at the left edge of its
                ' 22-column cell.
                proprietà_priv = "3"
            Else
                proprietà_priv = " "
            End If
            ' Spacer cells in tick rows use the 8 pt ZapfDingbats font of their neighbours. Their
            ' size comes only from colspan and FixedHeight.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(proprietà_pubb, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(proprietà_priv, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 22
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            Dim morf_1 As String
            Dim morf_2 As String
            Dim morf_3 As String
            ' morf is a single choice: 1 to 3 marks one of three boxes and 0 marks none.
            If morf = "1" Then
                ' With morf 1 the circle is indented two spaces in a 5-column cell; the other two
                ' cells print a space.
                morf_1 = "  l"
                morf_2 = " "
                morf_3 = " "
            ElseIf morf = "2" Then
                morf_1 = " "
                morf_2 = "    l"
                morf_3 = " "
            ElseIf morf = "3" Then
                morf_1 = " "
                morf_2 = " "
                morf_3 = "l"
            ElseIf morf = "0" Then
                morf_1 = " "
                morf_2 = " "
                morf_3 = " "
            End If
            ' The morf row is 9 + 5 + 10 + 16 = 40, 13 pt tall.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(morf_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(morf_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 10
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(morf_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            ' The two position flags are tested separately, so both, one or neither may be ticked.
            ' Unlike the circle pairs, a value other than -1 leaves the box empty.
            Dim ubic_so1 As String
            If ubic_sotto = "-1" Then
                ubic_so1 = "  3"
            Else
                ubic_so1 = " "
            End If

            Dim ubic_sop2 As String
            If ubic_sopra = "-1" Then
                ubic_sop2 = "   3"
            Else
                ubic_sop2 = " "
            End If
            ' The position row is 9 + 16 + 15 = 40, 12.8 pt tall.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ubic_so1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(ubic_sop2, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 15
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            Dim zona_ms_1 As String
            Dim zona_ms_2 As String
            Dim zona_ms_3 As String
            ' zona_ms is a single choice: 1 to 3 marks one of three boxes and 0 marks none.
            If zona_ms = "1" Then
                zona_ms_1 = "     l"
                zona_ms_2 = " "
                zona_ms_3 = " "
            ElseIf zona_ms = "2" Then
                zona_ms_1 = " "
                zona_ms_2 = "     l"
                zona_ms_3 = " "
            ElseIf zona_ms = "3" Then
                zona_ms_1 = " "
                zona_ms_2 = " "
                zona_ms_3 = "   l"
            ElseIf zona_ms = "0" Then
                zona_ms_1 = " "
                zona_ms_2 = " "
                zona_ms_3 = " "
            End If
            ' The zona_ms row is 16 + 4 + 8 + 12 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(zona_ms_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(zona_ms_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(zona_ms_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 12
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            ' The five instability flags are tested separately, and each -1 ticks its own box
            ' whatever the others hold.
            Dim inst_fran_1 As String
            If inst_fran = "-1" Then
                inst_fran_1 = " 3"
            Else
                inst_fran_1 = " "
            End If
            Dim inst_liq_1 As String
            If inst_liq = "-1" Then
                inst_liq_1 = " 3"

            Else
                inst_liq_1 = " "
            End If
            Dim inst_fag_1 As String
            If inst_fag = "-1" Then
                inst_fag_1 = "  3"
            Else
                inst_fag_1 = " "
            End If
            Dim inst_ced_1 As String
            If inst_ced = "-1" Then
                inst_ced_1 = "  3"
            Else
                inst_ced_1 = " "
            End If
            Dim inst_cav_1 As String
            If inst_cav = "-1" Then
                inst_cav_1 = " 3"
            Else
                inst_cav_1 = " "
            End If
            ' The five instability ticks share one row: 10 + 4 + 5 + 8 + 8 + 5 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 10
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(inst_fran_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(inst_liq_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(inst_fag_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(inst_ced_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(inst_cav_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            ' The three landslide flags are independent ticks; a value other than -1 leaves that
            ' box empty.
            Dim frana_ar_1 As String
            If frana_ar = "-1" Then
                frana_ar_1 = " 3"
            Else
                frana_ar_1 = " "
            End If
            Dim frana_mon_1 As String
            If frana_mon = "-1" Then
                frana_mon_1 = "  3"
            Else
                frana_mon_1 = " "
            End If
            Dim frana_val_1 As String
            If frana_val = "-1" Then
                frana_val_1 = " 3"

            Else
                frana_val_1 = " "
            End If
            ' The landslide row is 14 + 13 + 8 + 5 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 14
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(frana_ar_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(frana_mon_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(frana_val_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            Dim pai_1 As String
            Dim pai_2 As String
            Dim pai_3 As String
            Dim pai_4 As String
            ' pai is a single choice: 1 to 4 marks one of four boxes and 0 marks none.
            If pai = "1" Then
                ' With pai 1 the circle has no indent and sits at the left edge of its 3-column
                ' cell.
                pai_1 = "l"
                pai_2 = " "
                pai_3 = " "
                pai_4 = " "
            ElseIf pai = "2" Then
                pai_1 = " "
                pai_2 = "    l"
                pai_3 = " "
                pai_4 = " "
            ElseIf pai = "3" Then
                pai_1 = " "
                pai_2 = " "
                pai_3 = "l"
                pai_4 = " "
            ElseIf pai = "4" Then
                pai_1 = " "
                pai_2 = " "
                pai_3 = " "
                pai_4 = "  l"
            ElseIf pai = "0" Then
                pai_1 = " "
                pai_2 = " "
                pai_3 = " "
                pai_4 = " "
            End If
            ' pai and alluvio share one row: 13 + 3 + 4 + 3 + 12 + 2 + 3 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 13
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(pai_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(pai_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(pai_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(pai_4, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 12
            cella8.Rowspan = 1
            ' This cell is 12 pt tall, below the 12.6 pt of the other cells in its row. A row
            ' takes the height of its tallest cell, so the band stays 12.6 pt.
            cella8.FixedHeight = 12
            schede2.AddCell(cella8)

            Dim alluvio_1 As String
            Dim alluvio_2 As String
            ' For alluvio, -1 marks the first circle and any other value the second.
            If alluvio = "-1" Then
                alluvio_1 = "l"
                alluvio_2 = " "
            Else
                alluvio_1 = " "
                alluvio_2 = "  l"
            End If
            ' The alluvio pair closes the row with cells 2 and 3 columns wide.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(alluvio_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(alluvio_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 40
            cella8.Rowspan = 1
            ' A full-width gap of 19 pt (about 6.7 mm) skips another band with nothing to fill
            ' before the next group of marks.
            cella8.FixedHeight = 19
            schede2.AddCell(cella8)

            Dim verif_sism_1 As String
            Dim verif_sism_2 As String
            Dim verif_sism_3 As String
            Dim verif_sism_4 As String
            Dim verif_sism_5 As String
            ' ID_edif is a String, so these tests are exact text matches: "001" marks the first
            ' box, but "1" or "001 " falls through to the Else branch. Empty text leaves all five
            ' cells blank. Any other text marks the fourth box and prints the value itself in the
            ' fifth.
            If ID_edif = "001" Then
                verif_sism_1 = "    l"
                verif_sism_2 = " "
                verif_sism_3 = " "
                verif_sism_4 = " "
                verif_sism_5 = " "
            ElseIf ID_edif = "002" Then
                verif_sism_1 = " "
                verif_sism_2 = " l"
                verif_sism_3 = " "
                verif_sism_4 = " "
                verif_sism_5 = " "
            ElseIf ID_edif = "003" Then
                verif_sism_1 = " "
                verif_sism_2 = " "
                verif_sism_3 = " l"
                verif_sism_4 = " "
                verif_sism_5 = " "
            ElseIf ID_edif = "" Then
                verif_sism_1 = " "
                verif_sism_2 = " "
                verif_sism_3 = " "
                verif_sism_4 = " "
                verif_sism_5 = " "
            Else
                verif_sism_1 = " "
                verif_sism_2 = " "
                verif_sism_3 = " "
                verif_sism_4 = "      l"
                ' The fifth box gets the ID_edif text exactly as stored, right-aligned in its
                ' 2-column box.
                verif_sism_5 = ID_edif

            End If
            ' This row is 11 + 9 + 7 + 7 + 3 + 2 + 1 = 40, 13 pt tall.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            ' HorizontalAlignment 0 measures each mark's leading spaces from the cell's left edge,
            ' as for the cells that keep the default left alignment.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(verif_sism_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 9
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            cella8.HorizontalAlignment() = 0
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(verif_sism_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            cella8.HorizontalAlignment() = 0
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(verif_sism_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            cella8.HorizontalAlignment() = 0
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(verif_sism_4, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            cella8.HorizontalAlignment() = 0
            schede2.AddCell(cella8)

            ' This cell uses Helvetica, not ZapfDingbats, because it prints ID_edif as text; in
            ' ZapfDingbats its digits would come out as symbols.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(verif_sism_5, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            ' A 1-column blank after the printed value completes the 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 1
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            Dim emergenza_1 As String
            Dim emergenza_2 As String
            Dim emergenza_3 As String
            Dim emergenza_4 As String
            Dim emergenza_5 As String
            Dim emergenza_6 As String
            ' The six emergency-function flags are tested separately; each -1 ticks its own box,
            ' and any combination may be ticked.
            If emerg_1n = "-1" Then
                emergenza_1 = "     3"
            Else
                emergenza_1 = " "
            End If
            If emerg_2n = "-1" Then
                emergenza_2 = "3"
            Else
                emergenza_2 = " "
            End If
            If emerg_3n = "-1" Then
                emergenza_3 = "3"
            Else
                emergenza_3 = " "
            End If
            If emerg_4n = "-1" Then
                emergenza_4 = "  3"
            Else
                emergenza_4 = " "
            End If
            If emerg_5n = "-1" Then
                emergenza_5 = "  3"
            Else
                emergenza_5 = " "
            End If
            If emerg_6n = "-1" Then
                ' The sixth tick's eight leading spaces carry it well into its 10-column cell.
                emergenza_6 = "        3"
            Else
                emergenza_6 = " "
            End If
            ' The emergency-tick row is 11 + 4 + 4 + 3 + 3 + 5 + 10 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(emergenza_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(emergenza_2, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(emergenza_3, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(emergenza_4, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(emergenza_5, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(emergenza_6, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 10
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            ' After an 11-column lead-in, uso_orig gets 19 columns and uso_att 10: 11 + 19 + 10 =
            ' 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            ' Four leading spaces push the text right within its span to clear the start of the
            ' box. evento1 to evento3 get the same indent.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("    " & uso_orig, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 19
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            ' uso_att has no indent and keeps the default left alignment.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(uso_att, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 10
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            ' anno_prog and anno_cost are right-aligned in 16 and 19 columns, with a 5-column
            ' blank after: 16 + 19 + 5 = 40. As Strings they print exactly as the grid shows them.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(anno_prog, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(anno_cost, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 19
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 13
            schede2.AddCell(cella8)

            ' esp_pers, esp_ore and esp_mes are Integers converted to digits in the same way, so a
            ' 0 in the grid prints "0".
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(esp_pers, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 21
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 19
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            ' This row is 12.6 pt tall, against 12.8 for the esp_pers row above. Its spans are 19
            ' + 16 + 5 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(esp_ore, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 19
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(esp_mes, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 16
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            Dim interv1 As String
            Dim interv2 As String
            ' For interv, -1 marks the first box and any other value the second.
            If interv = "-1" Then
                interv1 = "  l"
                interv2 = " "
            Else
                interv1 = " "
                interv2 = " l"
            End If
            ' The interv pair and interv_ann share one row: 17 + 2 + 5 + 11 + 5 = 40.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 17
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 2
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            ' interv_ann is a String printed right-aligned as it stands. An empty cell leaves the
            ' box blank.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv_ann, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 5
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.6
            schede2.AddCell(cella8)

            ' These are seven independent ticks, each tested alone, so any combination may print.
            ' Each tick has a row of its own, a 7-column indent plus a 33-column cell (7 + 33 =
            ' 40), so they print as a vertical list.
            Dim interv_1_1 As String
            If interv_1 = "-1" Then
                interv_1_1 = "     3"
            Else
                interv_1_1 = " "
            End If
            Dim interv_2_1 As String
            If interv_2 = "-1" Then
                interv_2_1 = "     3"
            Else
                interv_2_1 = " "
            End If
            Dim interv_3_1 As String
            If interv_3 = "-1" Then
                interv_3_1 = "     3"
            Else
                interv_3_1 = " "
            End If
            Dim interv_4_1 As String
            If interv_4 = "-1" Then
                interv_4_1 = "     3"
            Else
                interv_4_1 = " "
            End If
            Dim interv_5_1 As String
            If interv_5 = "-1" Then
                interv_5_1 = "     3"
            Else
                interv_5_1 = " "
            End If
            Dim interv_6_1 As String
            If interv_6 = "-1" Then
                interv_6_1 = "     3"
            Else
                interv_6_1 = " "
            End If
            Dim interv_7_1 As String
            If interv_7 = "-1" Then
                interv_7_1 = "     3"
            Else
                interv_7_1 = " "
            End If
            ' Every indent is 7 columns, about 87 pt, so all seven ticks line up one under
            ' another.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            ' The tick cells use 8 pt ZapfDingbats while the indents use 6 pt; the fixed 12.8 pt
            ' height keeps the rows the same size either way.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv_1_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 33
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv_2_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 33
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv_3_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 33
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv_4_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 33
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv_5_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 33
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv_6_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 33
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(interv_7_1, FontFactory.GetFont("ZapfDingbats", 8)))
            cella8.Border = 0
            cella8.Colspan = 33
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            ' The first event row is 11 + 7 + 3 + 3 + 4 + 8 + 4 = 40, 12.8 pt tall; all three
            ' event rows use the same spans.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)
            ' The event text has only 7 columns, about 87 pt, including the four-space indent.
            ' Longer text wraps, and the fixed height cuts it off.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("    " & evento1, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            ' Each event date is cut at the same positions as the survey date (0-1, 3-4, 6-9). All
            ' three event dates need at least 10 characters, even for an event left unused, or
            ' Substring throws.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev1.Substring(0, 2), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev1.Substring(3, 2), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            ' The year takes 4 columns here, where the survey date's year took 9.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev1.Substring(6, 4), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            ' tipo is right-aligned in 8 columns, so it ends 36 columns in, about 446 pt from the
            ' table's left edge.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(tipo1, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            ' A 4-column blank ends the event row.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            ' The second event row uses the first row's spans.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("    " & evento2, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev2.Substring(0, 2), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev2.Substring(3, 2), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev2.Substring(6, 4), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(tipo2, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)
            ' The third event row uses the same spans again.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("    " & evento3, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev3.Substring(0, 2), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev3.Substring(3, 2), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 3
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(data_ev3.Substring(6, 4), FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(tipo3, FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 8
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 4
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            Dim verificato_1 As String
            Dim verificato_2 As String
            Dim verificato_3 As String
            ' verif_sism is a single choice: 1 to 3 marks one of three boxes and 0 leaves all
            ' three empty.
            If verif_sism = "1" Then
                ' With verif_sism 1 the circle comes after five spaces in a 10-column cell; the
                ' other two cells print a space.
                verificato_1 = "     l"
                verificato_2 = " "
                verificato_3 = " "
            ElseIf verif_sism = "2" Then
                verificato_1 = " "
                verificato_2 = "      l"
                verificato_3 = " "
            ElseIf verif_sism = "3" Then
                verificato_1 = " "
                verificato_2 = " "
                verificato_3 = "l"
            ElseIf verif_sism = "0" Then
                verificato_1 = " "
                verificato_2 = " "
                verificato_3 = " "
            End If
            ' The last row is 7 + 10 + 11 + 12 = 40 and holds the three verif_sism circles. Right
            ' alignment on this empty cell has no visible effect.
            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
            cella8.Border = 0
            cella8.Colspan = 7
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            cella8.HorizontalAlignment() = 2
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(verificato_1, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 10
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(verificato_2, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 11
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)

            cella8 = New iTextSharp.text.pdf.PdfPCell(New Phrase(verificato_3, FontFactory.GetFont("ZapfDingbats", 6)))
            cella8.Border = 0
            cella8.Colspan = 12
            cella8.Rowspan = 1
            cella8.FixedHeight = 12.8
            schede2.AddCell(cella8)
            ' The table is added once, after all its cells exist, so it is laid out in a single
            ' pass over the underlying image.
            doc.Add(schede2)

            ' Close finishes the PDF and writes it out; the FileStream is closed after it, as the
            ' writer leaves it open, releasing the file before the next row starts.
            doc.Close()
            flusso.Close()

        Next

    End Sub

End Class
