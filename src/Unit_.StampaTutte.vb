' Renders each row of the hidden grid DTGnascosto as its own A4 PDF file, named after the row's
' ID_US value and written into a folder keyed by Cle.TXBid_CLE.Text under the application's
' startup folder. For each row, recupero_dati first copies every needed cell into locals, then
' draws the form image schedaUS_1.jpg as a background and lays a borderless 40-column PdfPTable on
' top of it. The table has no visible lines of its own: empty spacer cells with fixed heights and
' column spans push each value onto the spot where the printed form expects it. Free text and
' numbers are written in Helvetica, while choices become ZapfDingbats glyphs: the letter l draws a
' filled dot for one-of-several options, and the digit 3 draws a check mark for independent flags.
' A new Document and FileStream are created, opened and closed within each loop pass, so rows
' share no PDF state; only the class field sfilestr carries over between passes.
Imports iTextSharp
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.IO

Partial Public Class Unità
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes one PDF per grid row and returns nothing, so callers see only the files left on disk
    ''' and the class field sfilestr. It needs a filled grid, schedaUS_1.jpg beside the executable,
    ''' and an existing stampe\CLE_&lt;id&gt;\archivio_US folder. FileStream with FileMode.Create
    ''' makes or replaces the file but does not create missing folders. Any exception ends the whole
    ''' method, so rows after the failing one get no PDF.
    ''' </summary>
    Private Sub recupero_dati()
        ' Every row value is declared once, outside the loop, and each one is reassigned at the
        ' top of every pass before it is used, so no value from an earlier row reaches a later
        ' row's page.
        Dim Str_data_us, Str_reg, Str_cod_reg, Str_prov, Str_cod_prov, Str_com, Str_local, Str_sez As String
        Dim str_comune As String
        Dim strloc As String
        Dim str_ID_aggr_stratigrafica, str_ID_unita_rilievo, str_ID_area, str_ID_infra_a, str_ID_infra_b As String
        Dim str_ID_infra_c, str_ID_infra_c_2, str_indirizzo, str_nu_civico As String
        ' These locals are Integer, yet the code below compares them with strings such as "-1" or
        ' "3". Assigning an Object FormattedValue to them and comparing them with strings both
        ' depend on Option Strict being off. VB converts the string to a number, so int_is = "-1"
        ' holds exactly when the cell converted to -1, which is also what a Boolean True becomes
        ' in VB. A cell whose formatted value is neither numeric nor Boolean, an empty string
        ' included, raises InvalidCastException on assignment.
        Dim int_is, Int_pos, Int_fronte, int_sp, int_sp_1, int_n_piani, int_n_interrati, Int_alt_piani, int_alt_totale, int_vol_unico, int_superf_m, int_strutt_ver, int_tipo_mur, int_cord_cat, int_pilastri, int_pilotis, int_sopraelev, int_danni, int_quadro_mat, int_pri_pub, int_pri_priv As Integer
        Dim Int_morf As Integer
        Dim int_ubic_sottostante, int_ubic_soprastante As Integer
        Dim int_zona_ms, int_inst_agr_fran, int_inst_agr_liq, int_inst_agr_fag, int_inst_agr_ced, int_inst_agr_cav As Integer
        Dim int_agr_ar, int_agr_mont, int_agr_val As Integer
        ' int_uso_atto is a String despite its prefix, so the current-use code is printed exactly
        ' as the grid formats it, with any leading zeros or letters kept. The other uso fields are
        ' converted to Integer.
        Dim int_uso_atto As String
        Dim int_uso_a, int_uso_a_1, int_uso_b, int_uso_b_1, int_uso_c, int_uso_c_1, int_uso_d, int_uso_d_1, int_uso_e, int_uso_e_1, int_uso_f, int_uso_f_1, int_uso_g, int_uso_g_1 As Integer
        Dim int_epoca_1, int_epoca_2, int_epoca_3, int_epoca_4, int_epoca_5, int_epoca_6, int_epoca_7, int_epoca_8, int_utilizz, int_occupanti, int_tipo_sorg, int_cond_sorg As Integer
        Dim str_ID_u_sito As String

        ' rowsl captures the row count before the loop starts. With zero rows the For body never
        ' runs and no file is created.
        Dim rowsl As Integer
        rowsl = Me.DTGnascosto.Rows.Count
        ' StartSite stays 0, so the loop always starts at the grid's first row and walks every row
        ' in order up to rowsl - 1.
        Dim StartSite As Integer
        StartSite = 0
        Dim index As Integer

        ' passo in TbPage1 i dati dalla griglia
        For index = StartSite To rowsl - 1 Step 1
            ' Cells are looked up by column name and row index, and each name must match a column
            ' of DTGnascosto or the lookup throws. FormattedValue is the value as the grid
            ' displays it after the column's format is applied. That is why the date is cut later
            ' by character position rather than parsed.
            Str_data_us = DTGnascosto("data_us", index).FormattedValue
            Str_reg = DTGnascosto("regione", index).FormattedValue
            Str_cod_reg = DTGnascosto("cod_reg", index).FormattedValue
            Str_prov = DTGnascosto("provincia", index).FormattedValue
            Str_cod_prov = DTGnascosto("cod_prov", index).FormattedValue
            str_comune = DTGnascosto("comune", index).FormattedValue
            Str_com = DTGnascosto("cod_com", index).FormattedValue
            strloc = DTGnascosto("località", index).FormattedValue
            Str_local = DTGnascosto("cod_local", index).FormattedValue
            Str_sez = DTGnascosto("sezione", index).FormattedValue
            '''''''codici ID
            str_ID_aggr_stratigrafica = DTGnascosto("ID_aggr", index).FormattedValue
            str_ID_unita_rilievo = DTGnascosto("ID_unit", index).FormattedValue
            str_ID_area = DTGnascosto("ID_area", index).FormattedValue
            str_ID_infra_a = DTGnascosto("ID_infra_a", index).FormattedValue
            str_ID_infra_b = DTGnascosto("ID_infra_b", index).FormattedValue
            str_ID_infra_c = DTGnascosto("ID_infra_c", index).FormattedValue
            ' The column ID_infra_d fills str_ID_infra_c_2, which is printed in the same table row
            ' as ID_infra_c, in the 15-column slot next to it.
            str_ID_infra_c_2 = DTGnascosto("ID_infra_d", index).FormattedValue
            '''''''codici ID
            str_indirizzo = DTGnascosto("indirizzo", index).FormattedValue
            str_nu_civico = DTGnascosto("civico", index).FormattedValue
            ' From here down, every value except uso_att and ID_US lands in an Integer local, so
            ' each of these columns must hold a number or a Boolean. A Boolean True converts to
            ' -1, which is the value the yes/no checks below look for.
            int_is = DTGnascosto("isolato", index).FormattedValue
            Int_pos = DTGnascosto("posizio", index).FormattedValue
            Int_fronte = DTGnascosto("fronte", index).FormattedValue
            int_sp = DTGnascosto("spec", index).FormattedValue
            int_sp_1 = DTGnascosto("specialis", index).FormattedValue
            int_n_piani = DTGnascosto("n_piani", index).FormattedValue
            int_n_interrati = DTGnascosto("n_interr", index).FormattedValue
            Int_alt_piani = DTGnascosto("alt_piano", index).FormattedValue
            int_alt_totale = DTGnascosto("alt_totale", index).FormattedValue
            int_vol_unico = DTGnascosto("vol_unico", index).FormattedValue
            int_superf_m = DTGnascosto("superf_m", index).FormattedValue
            int_strutt_ver = DTGnascosto("strutt_ver", index).FormattedValue
            int_tipo_mur = DTGnascosto("tipo_mur", index).FormattedValue
            int_cord_cat = DTGnascosto("cord_cat", index).FormattedValue
            int_pilastri = DTGnascosto("pilastri", index).FormattedValue
            int_pilotis = DTGnascosto("pilotis", index).FormattedValue
            int_sopraelev = DTGnascosto("sopraelev", index).FormattedValue
            int_danni = DTGnascosto("danno", index).FormattedValue
            int_quadro_mat = DTGnascosto("stato_man", index).FormattedValue
            int_pri_pub = DTGnascosto("pr_pubb", index).FormattedValue
            int_pri_priv = DTGnascosto("pr_priv", index).FormattedValue
            Int_morf = DTGnascosto("morf", index).FormattedValue
            int_ubic_sottostante = DTGnascosto("ubic_sotto", index).FormattedValue
            int_ubic_soprastante = DTGnascosto("ubic_sopra", index).FormattedValue
            int_zona_ms = DTGnascosto("zona_ms", index).FormattedValue
            int_inst_agr_fran = DTGnascosto("inst_fran", index).FormattedValue
            int_inst_agr_liq = DTGnascosto("inst_liq", index).FormattedValue
            int_inst_agr_fag = DTGnascosto("inst_fag", index).FormattedValue
            int_inst_agr_ced = DTGnascosto("inst_ced", index).FormattedValue
            int_inst_agr_cav = DTGnascosto("inst_cav", index).FormattedValue
            int_agr_ar = DTGnascosto("frana_ar", index).FormattedValue
            int_agr_mont = DTGnascosto("frana_mon", index).FormattedValue
            int_agr_val = DTGnascosto("frana_val", index).FormattedValue
            ' The pai and alluvio columns fill int_tipo_sorg and int_cond_sorg. The drawing code
            ' further down labels those two sections by the column names, not by the variable
            ' names.
            int_tipo_sorg = DTGnascosto("pai", index).FormattedValue
            int_cond_sorg = DTGnascosto("alluvio", index).FormattedValue
            int_uso_atto = DTGnascosto("uso_att", index).FormattedValue
            int_uso_a = DTGnascosto("uso_a", index).FormattedValue
            int_uso_a_1 = DTGnascosto("uso_a_1", index).FormattedValue
            int_uso_b = DTGnascosto("uso_b", index).FormattedValue
            int_uso_b_1 = DTGnascosto("uso_b_1", index).FormattedValue
            int_uso_c = DTGnascosto("uso_c", index).FormattedValue
            int_uso_c_1 = DTGnascosto("uso_c_1", index).FormattedValue
            int_uso_d = DTGnascosto("uso_d", index).FormattedValue
            int_uso_d_1 = DTGnascosto("uso_d_1", index).FormattedValue
            int_uso_e = DTGnascosto("uso_e", index).FormattedValue
            int_uso_e_1 = DTGnascosto("uso_e_1", index).FormattedValue
            int_uso_f = DTGnascosto("uso_f", index).FormattedValue
            int_uso_f_1 = DTGnascosto("uso_f_1", index).FormattedValue
            int_uso_g = DTGnascosto("uso_g", index).FormattedValue
            int_uso_g_1 = DTGnascosto("uso_g_1", index).FormattedValue
            int_epoca_1 = DTGnascosto("epoca_1", index).FormattedValue
            int_epoca_2 = DTGnascosto("epoca_2", index).FormattedValue
            int_epoca_3 = DTGnascosto("epoca_3", index).FormattedValue
            int_epoca_4 = DTGnascosto("epoca_4", index).FormattedValue
            int_epoca_5 = DTGnascosto("epoca_5", index).FormattedValue
            int_epoca_6 = DTGnascosto("epoca_6", index).FormattedValue
            int_epoca_7 = DTGnascosto("epoca_7", index).FormattedValue
            int_epoca_8 = DTGnascosto("epoca_8", index).FormattedValue
            int_utilizz = DTGnascosto("utilizz", index).FormattedValue
            int_occupanti = DTGnascosto("occupanti", index).FormattedValue
            ' ID_US names the output file. Two rows with the same ID_US therefore write to the
            ' same path, and the later row's PDF replaces the earlier one because the stream is
            ' opened with FileMode.Create.
            str_ID_u_sito = DTGnascosto("ID_US", index).FormattedValue
            ''''''''''''''''''''''''''''''''''''''
            ' Create a new instance of a Document object.
            Dim sFile As String
            ' Zero margins place content against the very top-left of the A4 sheet, which is 595
            ' by 842 points. The background image and the table are therefore positioned relative
            ' to the paper edge, and adding any margin would shift every value away from its
            ' printed box.
            Dim doc As New Document(PageSize.A4, 0, 0, 0, 0)
            ' StartupPath is the folder of the running executable. Both the output folder tree and
            ' the form images are resolved from it.
            sFile = System.Windows.Forms.Application.StartupPath
            ' sfilestr has no local declaration, so it belongs to the class; once the loop ends it
            ' holds the path of the last PDF written. Example: with Cle.TXBid_CLE.Text equal to 7
            ' and ID_US equal to 12, the file is <StartupPath>\stampe\CLE_7\archivio_US\US_12.pdf.
            sfilestr = sFile & "\stampe\CLE_" & Cle.TXBid_CLE.Text & "\archivio_US\US_" & str_ID_u_sito & ".pdf"
            Dim DIC_stam_1 As String = sFile & "\schedaUS_1.jpg"
            Dim DIC_stam_2 As String = sFile & "\schedaUS_2.jpg"
            ' Create a new PdfWriter object, specifying the output stream.
            Dim flusso As New FileStream(sfilestr, FileMode.Create)
            ' GetInstance binds a writer between doc and the stream. It must run before doc.Open,
            ' otherwise nothing added to the document reaches the file.
            PdfWriter.GetInstance(doc, flusso)

            ' Open the Document for writing.
            doc.Open()

            Dim logo As Image
            ' Image here is the iTextSharp image type, as GetInstance and ScalePercent show. The
            ' call loads schedaUS_1.jpg and fails if that file is not beside the executable.
            logo = Image.GetInstance(DIC_stam_1)
            ' ScalePercent(24) draws the picture at 24 percent of its natural size. Every spacer
            ' width and height below was set against this size, so changing the factor moves the
            ' printed boxes away from the table's values. SetDpi only records a 300 dpi resolution
            ' inside the image.
            logo.ScalePercent(24.0F)
            logo.SetDpi(300, 300)
            ' UNDERLYING makes the image a background: it is drawn beneath later content and does
            ' not advance the writing position. The table therefore also begins at the top of the
            ' page, and its first spacer cell does the vertical offsetting.
            logo.Alignment = Image.UNDERLYING
            doc.Add(logo)

            ' The table has 40 equal columns because no widths are set. At 83.2 percent of the
            ' 595-point page it is about 495 points wide, roughly 12.4 points per column, and
            ' centered by default with about 50 points free on each side. Every Colspan below
            ' counts these columns; for example, a colspan of 13 covers about 161 points.
            Dim table As PdfPTable = New PdfPTable(40)

            table.WidthPercentage = 83.2F

            ' The opening cell spans all 40 columns and holds no text. Its fixed 129-point height
            ' pushes every later row below the heading of the form, since the underlying image
            ' takes no space in the layout.
            Dim c2 As PdfPCell = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 40
            c2.Rowspan = 1
            c2.FixedHeight = 129
            table.AddCell(c2)

            '*************************************************************
            'prima riga
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            ' Every cell follows the same recipe. No border, so only the lines printed on the
            ' image show. A FixedHeight, so the row keeps its height whatever the text. Rowspan 1,
            ' so each cell covers a single row. Empty cells like this 13-column one reserve the
            ' space taken by a printed label on the form.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            c2.FixedHeight = 14.5
            table.AddCell(c2)

            'giorno us
            c2 = New PdfPCell(New Phrase(Str_data_us.Substring(0, 2), FontFactory.GetFont("Helvetica", 9.0!)))
            ' Day, month and year are cut from fixed positions of the formatted date: characters
            ' 0-1, 3-4 and 6-9, skipping the separators at positions 2 and 5. Text laid out as
            ' dd/mm/yyyy thus yields dd, mm and yyyy. The text must be at least ten characters
            ' long, or Substring throws ArgumentOutOfRangeException.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 14.5
            ' In iText, HorizontalAlignment 0 means left alignment and 2 means right alignment.
            ' The three date parts sit at the left edge of their slots.
            c2.HorizontalAlignment = 0
            table.AddCell(c2)

            'mese us
            c2 = New PdfPCell(New Phrase(Str_data_us.Substring(3, 2), FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 14.5
            c2.HorizontalAlignment = 0
            table.AddCell(c2)

            'anno us
            c2 = New PdfPCell(New Phrase(Str_data_us.Substring(6, 4), FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            ' The 13-column gap, day 3, month 3, this 9-column year and the 12-column filler add
            ' up to 13 + 3 + 3 + 9 + 12 = 40 columns, which is exactly one table row.
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 14.5
            c2.HorizontalAlignment = 0
            table.AddCell(c2)

            'EMPTY
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            ' This filler closes the date line, so the region cells that follow start on a new
            ' table row.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 12
            c2.Rowspan = 1
            c2.FixedHeight = 14.5
            table.AddCell(c2)
            '*************************************************************
            'seconda riga
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)

            ' The region name is left-aligned over 16 columns after the 13-column label gap.
            ' Province, municipality and locality below repeat this pattern of a name followed by
            ' its code, with the same gap in front.
            c2 = New PdfPCell(New Phrase(Str_reg, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 16
            c2.Rowspan = 1
            c2.HorizontalAlignment = 0
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Str_cod_reg, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            ' Codes are right-aligned so they end flush against the right side of their 3-column
            ' box, whatever their length.
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)

            '*************************************************************
            'terza riga
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            ' The name-and-code lines are 14 points high. Together with the 14.5-point date line,
            ' these heights decide where every later value falls, so changing one height shifts
            ' everything below it on the page.
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Str_prov, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 16
            c2.Rowspan = 1
            c2.HorizontalAlignment = 0
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Str_cod_prov, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)

            '*************************************************************
            'quarta riga
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)

            ' The municipality name comes from the comune column, and its code comes from cod_com
            ' through Str_com.
            c2 = New PdfPCell(New Phrase(str_comune, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 16
            c2.Rowspan = 1
            c2.HorizontalAlignment = 0
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Str_com, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 14.5
            table.AddCell(c2)
            '*************************************************************
            'quinta riga
            c2 = New PdfPCell(New Phrase(""))
            ' This spacer's Phrase has no font, which makes no visible difference because it holds
            ' no text.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(strloc, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 16
            c2.Rowspan = 1
            c2.HorizontalAlignment = 0
            c2.FixedHeight = 14
            table.AddCell(c2)

            ' The locality code gets a wider 5-column box than the other codes, still
            ' right-aligned, so the filler after it shrinks to 7 columns.
            c2 = New PdfPCell(New Phrase(Str_local, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)
            '*************************************************************
            'sesta riga
            c2 = New PdfPCell(New Phrase(Str_sez, FontFactory.GetFont("Helvetica", 9.0!)))
            ' The section value is right-aligned across the first 33 columns, so it ends at the
            ' 33rd column; the 7-column filler after it completes 33 + 7 = 40.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 33
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)
            '*************************************************************
            'settima riga
            c2 = New PdfPCell(New Phrase(str_ID_aggr_stratigrafica.Substring(0, 10), FontFactory.GetFont("Helvetica", 9.0!)))
            ' The aggregate ID is split across two boxes: its first ten characters right-aligned
            ' over 25 columns, then characters 10-11 in the next 3. The text must contain at least
            ' 12 characters, or one of the two Substring calls throws.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 25
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(str_ID_aggr_stratigrafica.Substring(10, 2), FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            ' The 12-column filler completes the line: 25 + 3 + 12 = 40.
            c2.Colspan = 12
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)
            '*************************************************************
            'ottava riga
            c2 = New PdfPCell(New Phrase(str_ID_unita_rilievo, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            ' Each remaining ID is right-aligned in the same 25-column slot, so all of them end at
            ' the same column and line up one under another.
            c2.Colspan = 25
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 15
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)
            '*************************************************************
            'nona riga
            c2 = New PdfPCell(New Phrase(str_ID_area, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 25
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 15
            c2.Rowspan = 1
            c2.FixedHeight = 14
            table.AddCell(c2)
            '*************************************************************
            'decima riga
            c2 = New PdfPCell(New Phrase(str_ID_infra_a, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            ' The infrastructure IDs come in pairs: a 25-column slot and a 15-column slot. Since
            ' 25 + 15 = 40, each pair fills exactly one table row.
            c2.Colspan = 25
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(str_ID_infra_b, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 15
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14.5
            table.AddCell(c2)
            '*************************************************************
            'undicesima riga  
            c2 = New PdfPCell(New Phrase(str_ID_infra_c, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 25
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(str_ID_infra_c_2, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 15
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            c2.FixedHeight = 14.5
            table.AddCell(c2)

            'EMPTY
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            ' This 13-column gap opens the address line. The gap, the 18-column street and the
            ' 9-column house number add up to 13 + 18 + 9 = 40.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            c2.FixedHeight = 14.5
            table.AddCell(c2)
            '*************************************************************
            'decima riga
            c2 = New PdfPCell(New Phrase(str_indirizzo, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 18
            c2.Rowspan = 1
            c2.HorizontalAlignment = 0
            c2.FixedHeight = 14.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(str_nu_civico, FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.HorizontalAlignment = 2
            ' VerticalAlignment 5 is iText's middle alignment, which centers the house number
            ' vertically in its 14.5-point cell. The other cells keep the default top alignment.
            c2.VerticalAlignment = 5
            c2.FixedHeight = 14.5
            table.AddCell(c2)
            '*************************************************************
            'undicesima riga  
            'spazio
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            ' A blank 32-point band across the full width skips a printed area of the form before
            ' the first row of marks.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 40
            c2.Rowspan = 1
            c2.FixedHeight = 32
            table.AddCell(c2)

            'si
            Dim si As String
            Dim since As String
            ' From here on, marks are drawn in ZapfDingbats, where the letter l is a filled dot. A
            ' yes/no pair always gets exactly one dot: -1 marks the first box, and any other
            ' value, 0 included, marks the second. Leading spaces, as in " l", move the dot right
            ' by one space width each, so it lands inside the printed circle.
            If int_is = "-1" Then
                si = "l"
                since = " "
            Else
                si = " "
                since = " l"
            End If
            ' The 12-column empty cell covers the label area. These three cells (12 + 2 + 7 = 21
            ' columns) share a table row with the position boxes that follow (4 + 5 + 10 = 19),
            ' making 40.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 12
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(si, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(since, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            'posizione
            Dim pos1, pos2, pos3 As String
            ' Position is a one-of-three choice: 1, 2 or 3 puts the dot in that box, and 0 leaves
            ' all three blank. Any other value matches no branch. Because a Dim inside a loop body
            ' is not reset in VB, the strings then keep the previous row's marks, or Nothing on
            ' the first row. The same applies to every numeric choice chain below.
            If Int_pos = "1" Then
                pos1 = "l"
                pos2 = " "
                pos3 = " "
            ElseIf Int_pos = "2" Then
                pos1 = " "
                pos2 = "l"
                pos3 = " "
            ElseIf Int_pos = "3" Then
                pos1 = " "
                pos2 = " "
                pos3 = " l"
            ElseIf Int_pos = "0" Then
                pos1 = " "
                pos2 = " "
                pos3 = " "
            End If

            ' The three position boxes get 4, 5 and 10 columns. Moving a dot means changing these
            ' spans or the leading spaces in the strings set above.
            c2 = New PdfPCell(New Phrase(pos1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(pos2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(pos3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 10
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            'fronte
            Dim fr1, fr2 As String
            ' Front is a yes/no pair with padded strings: "   l" places the yes dot three spaces
            ' in, and "    l" places the no dot four spaces in. Its row is a 30-column gap plus 2
            ' and 8 columns, 40 in total.
            If Int_fronte = "-1" Then
                fr1 = "   l"
                fr2 = " "
            Else
                fr1 = " "
                fr2 = "    l"
            End If
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 30
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(fr1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(fr2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 8
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            'sp
            Dim sp1, sp2 As String
            ' The sp flag uses the same yes/no scheme. Its 12 + 2 + 7 = 21 columns share a row
            ' with the four specialis boxes that follow, 3 + 4 + 8 + 4 = 19.
            If int_sp = "-1" Then
                sp1 = "l"
                sp2 = " "
            Else
                sp1 = " "
                sp2 = " l"
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 12
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(sp1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(sp2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            'specialis
            Dim int_spe, int_spe_1, int_spe_2, int_spe_3 As String
            ' specialis is a one-of-four choice, with 0 leaving all four boxes empty. Only option
            ' 2's dot is padded, by four spaces, to reach its box inside the 4-column cell.
            If int_sp_1 = "1" Then
                int_spe = "l"
                int_spe_1 = " "
                int_spe_2 = " "
                int_spe_3 = " "
            ElseIf int_sp_1 = "2" Then
                int_spe = " "
                int_spe_1 = "    l"
                int_spe_2 = " "
                int_spe_3 = " "
            ElseIf int_sp_1 = "3" Then
                int_spe = " "
                int_spe_1 = " "
                int_spe_2 = "l"
                int_spe_3 = " "
            ElseIf int_sp_1 = "4" Then
                int_spe = " "
                int_spe_1 = " "
                int_spe_2 = " "
                int_spe_3 = " l"
            ElseIf int_sp_1 = "0" Then
                int_spe = " "
                int_spe_1 = " "
                int_spe_2 = " "
                int_spe_3 = " "
            End If

            c2 = New PdfPCell(New Phrase(int_spe, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_spe_1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_spe_2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 8
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_spe_3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            ' n_piani is an Integer passed to Phrase, which takes text, so VB converts it
            ' implicitly. A zero therefore prints as 0, never as a blank. It is right-aligned over
            ' 14 columns in 8-point Helvetica.
            c2 = New PdfPCell(New Phrase(int_n_piani, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 14
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            ' A 14-column filler follows. With the four basement boxes after it (2 + 2 + 2 + 6 =
            ' 12), this row adds up to 14 + 14 + 12 = 40.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 14
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)
            '*************************************************************
            'n_interrati 
            Dim n_int_1, n_int_2, n_int_3, n_int_4 As String
            ' The number of basements is a one-of-four choice: values 1 to 4 each put a dot in one
            ' box, and 0 leaves all four empty.
            If int_n_interrati = "1" Then
                n_int_1 = "l"
                n_int_2 = " "
                n_int_3 = " "
                n_int_4 = " "
            ElseIf int_n_interrati = "2" Then
                n_int_1 = " "
                n_int_2 = "l"
                n_int_3 = " "
                n_int_4 = " "
            ElseIf int_n_interrati = "3" Then
                n_int_1 = " "
                n_int_2 = " "
                n_int_3 = "l"
                n_int_4 = " "
            ElseIf int_n_interrati = "4" Then
                n_int_1 = " "
                n_int_2 = " "
                n_int_3 = " "
                n_int_4 = "l"
            ElseIf int_n_interrati = "0" Then
                n_int_1 = " "
                n_int_2 = " "
                n_int_3 = " "
                n_int_4 = " "
            End If

            c2 = New PdfPCell(New Phrase(n_int_1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(n_int_2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(n_int_3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(n_int_4, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 6
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            'altezze
            Dim alt_1, alt_2, alt_3, alt_4 As String
            ' Floor height is a one-of-four choice, with 0 for none. Each box has its own padding
            ' (" l", "l", "     l", " l") so the dot lines up with its printed circle.
            If Int_alt_piani = "1" Then
                alt_1 = " l"
                alt_2 = " "
                alt_3 = " "
                alt_4 = " "
            ElseIf Int_alt_piani = "2" Then
                alt_1 = " "
                alt_2 = "l"
                alt_3 = " "
                alt_4 = " "
            ElseIf Int_alt_piani = "3" Then
                alt_1 = " "
                alt_2 = " "
                alt_3 = "     l"
                alt_4 = " "
            ElseIf Int_alt_piani = "4" Then
                alt_1 = " "
                alt_2 = " "
                alt_3 = " "
                alt_4 = " l"
            ElseIf Int_alt_piani = "0" Then
                alt_1 = " "
                alt_2 = " "
                alt_3 = " "
                alt_4 = " "
            End If

            ' A 9-column gap, then 3 + 3 + 4 + 17 columns for the four height boxes, gives 36
            ' columns. The 2-column total height and a 2-column filler complete 36 + 2 + 2 = 40.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(alt_1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(alt_2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(alt_3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(alt_4, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 17
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            ' Total height is an Integer converted to text and right-aligned in just 2 columns,
            ' about 25 points. A wide number does not enlarge the fixed 12.7-point row.
            c2 = New PdfPCell(New Phrase(int_alt_totale, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            'volume unico
            Dim vo2, vno As String
            ' Single volume is a yes/no flag: -1 puts the dot in the first box (" l"), and any
            ' other value puts it in the second.
            If int_vol_unico = "-1" Then
                vo2 = " l"
                vno = " "
            Else
                vo2 = " "
                vno = "l"
            End If
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(vo2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(vno, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 24
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            ' Floor area is printed right-aligned over 24 columns in 8-point Helvetica. Because it
            ' went through an Integer, any fractional part was rounded away by the conversion
            ' before it reaches the page.
            c2 = New PdfPCell(New Phrase(int_superf_m, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 24
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            '***************************************
            'strutture verticali
            Dim v1, v2, v3, v4, v5, v6, v7 As String
            ' Vertical structure is a one-of-seven choice, values 1 to 7 with 0 for none. Exactly
            ' one of v1 to v7 receives the dot for a listed value, each string with its own
            ' padding.
            If int_strutt_ver = "1" Then
                v1 = " l"
                v2 = " "
                v3 = " "
                v4 = " "
                v5 = " "
                v6 = " "
                v7 = " "
            ElseIf int_strutt_ver = "2" Then
                v1 = " "
                v2 = "l"
                v3 = " "
                v4 = " "
                v5 = " "
                v6 = " "
                v7 = " "
            ElseIf int_strutt_ver = "3" Then
                v1 = " "
                v2 = " "
                v3 = "  l"
                v4 = " "
                v5 = " "
                v6 = " "
                v7 = " "
            ElseIf int_strutt_ver = "4" Then
                v1 = " "
                v2 = " "
                v3 = " "
                v4 = "     l"
                v5 = " "
                v6 = " "
                v7 = " "
            ElseIf int_strutt_ver = "5" Then
                v1 = " "
                v2 = " "
                v3 = " "
                v4 = " "
                v5 = "    l"
                v6 = " "
                v7 = " "
            ElseIf int_strutt_ver = "6" Then
                v1 = " "
                v2 = " "
                v3 = " "
                v4 = " "
                v5 = " "
                v6 = "      l"
                v7 = " "
            ElseIf int_strutt_ver = "7" Then
                v1 = " "
                v2 = " "
                v3 = " "
                v4 = " "
                v5 = " "
                v6 = " "
                v7 = "    l"
            ElseIf int_strutt_ver = "0" Then
                v1 = " "
                v2 = " "
                v3 = " "
                v4 = " "
                v5 = " "
                v6 = " "
                v7 = " "
            End If

            ' After the 9-column gap, the seven structure boxes take 3, 3, 4, 4, 7, 3 and 8
            ' columns, in the same order as v1 to v7.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(v1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(v2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(v3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(v4, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(v5, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(v6, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(v7, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 8
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)
            '*********************************
            'tipo muratura
            Dim tm1, tm2, tm3 As String
            ' Masonry type is a one-of-three choice, with 0 leaving all three boxes empty.
            If int_tipo_mur = "1" Then
                tm1 = " l"
                tm2 = " "
                tm3 = " "
            ElseIf int_tipo_mur = "2" Then
                tm1 = " "
                tm2 = "l"
                tm3 = " "
            ElseIf int_tipo_mur = "3" Then
                tm1 = " "
                tm2 = " "
                tm3 = "  l"
            ElseIf int_tipo_mur = "0" Then
                tm1 = " "
                tm2 = " "
                tm3 = " "
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(tm1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(tm2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(tm3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 15
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            'cordoli e catene
            Dim cp1, cp2 As String
            ' The tie-beam flag is a yes/no pair: the yes dot is padded six spaces and the no dot
            ' four, placing each inside its printed box.
            If int_cord_cat = "-1" Then
                cp1 = "      l"
                cp2 = " "
            Else
                cp1 = " "
                cp2 = "    l"
            End If

            c2 = New PdfPCell(New Phrase(cp1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(cp2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 16
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            'pilastri e pilotis
            Dim pil1, pil2 As String
            ' Pillars and pilotis are two separate yes/no pairs. Each puts a dot in its yes box
            ' for -1 and in its no box otherwise, so both pairs always show exactly one dot.
            If int_pilastri = "-1" Then
                pil1 = " l"
                pil2 = " "
            Else
                pil1 = " "
                pil2 = "l"
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(pil1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(pil2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 11
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            Dim po1, po2 As String
            If int_pilotis = "-1" Then
                po1 = "l"
                po2 = " "
            Else
                po1 = " "
                po2 = "l"
            End If

            c2 = New PdfPCell(New Phrase(po1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(po2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 10
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            'sopraelevazioni
            Dim sop1, sop2 As String
            ' Raised floors use the same yes/no scheme, in cells of 2 and 3 columns.
            If int_sopraelev = "-1" Then
                sop1 = "l"
                sop2 = " "
            Else
                sop1 = " "
                sop2 = "l"
            End If

            c2 = New PdfPCell(New Phrase(sop1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(sop2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)
            'danni
            Dim dan1, dan2, dan3, dan4 As String
            ' Damage level is a one-of-four choice, with 0 for none. Its boxes follow a 6-column
            ' gap and take 4, 5, 3 and 11 columns, 29 in total, leaving 11 for the three
            ' maintenance boxes after it.
            If int_danni = "1" Then
                dan1 = "   l"
                dan2 = " "
                dan3 = " "
                dan4 = " "
            ElseIf int_danni = "2" Then
                dan1 = " "
                dan2 = "   l"
                dan3 = " "
                dan4 = " "
            ElseIf int_danni = "3" Then
                dan1 = " "
                dan2 = " "
                dan3 = " l"
                dan4 = " "
            ElseIf int_danni = "4" Then
                dan1 = " "
                dan2 = " "
                dan3 = " "
                dan4 = " l"
            ElseIf int_danni = "0" Then
                dan1 = " "
                dan2 = " "
                dan3 = " "
                dan4 = " "
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 6
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(dan1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(dan2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(dan3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(dan4, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 11
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            'quadro
            Dim qu1, qu2, qu3 As String

            ' Maintenance state is a one-of-three choice, with 0 for none. Its 3 + 4 + 4 = 11
            ' columns complete the 40-column row begun by the damage boxes.
            If int_quadro_mat = "1" Then
                qu1 = "l"
                qu2 = " "
                qu3 = " "
            ElseIf int_quadro_mat = "2" Then
                qu1 = " "
                qu2 = " l"
                qu3 = " "
            ElseIf int_quadro_mat = "3" Then
                qu1 = " "
                qu2 = " "
                qu3 = "  l"
            ElseIf int_quadro_mat = "0" Then
                qu1 = " "
                qu2 = " "
                qu3 = " "
            End If

            c2 = New PdfPCell(New Phrase(qu1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(qu2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(qu3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.7
            table.AddCell(c2)

            ' Public and private ownership are independent flags. Each gets a check mark, the 3
            ' glyph at 8 points, when its cell is -1, and a blank otherwise, so both, one or
            ' neither box may be ticked.
            Dim pp1, pp2 As String
            If int_pri_pub = "-1" Then
                pp1 = "  3"
            Else
                pp1 = " "
            End If
            If int_pri_priv = "-1" Then
                pp2 = "3"
            Else
                pp2 = " "
            End If

            ' A 9-column gap followed by 9 and 22 columns for the two ticks fills one 40-column
            ' row, 13 points high.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(pp1, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(pp2, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 22
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)
            '*********************************************************
            'MORFOLOGIA
            Dim morf1, morf2, morf3 As String
            ' Morphology is a one-of-three choice, with 0 for none. The gap and boxes span 9 + 5 +
            ' 10 + 16 = 40 columns.
            If Int_morf = "1" Then
                morf1 = "  l"
                morf2 = " "
                morf3 = " "
            ElseIf Int_morf = "2" Then
                morf1 = " "
                morf2 = "    l"
                morf3 = " "
            ElseIf Int_morf = "3" Then
                morf1 = " "
                morf2 = " "
                morf3 = "l"
            ElseIf Int_morf = "0" Then
                morf1 = " "
                morf2 = " "
                morf3 = " "
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(morf1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(morf2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 10
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(morf3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 16
            c2.Rowspan = 1
            c2.FixedHeight = 13
            table.AddCell(c2)
            '********************************************************
            'UBICAZIONE SOTTOSTANTE E SOPRASTANTE
            Dim ubs1, ubs2 As String
            ' The below and above location flags are independent check marks, like the ownership
            ' pair. They sit in cells of 16 and 15 columns after a 9-column gap, 9 + 16 + 15 = 40.
            If int_ubic_sottostante = "-1" Then
                ubs1 = "  3"
            Else
                ubs1 = " "
            End If
            If int_ubic_soprastante = "-1" Then
                ubs2 = "   3"
            Else
                ubs2 = " "
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 12.8
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(ubs1, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 16
            c2.Rowspan = 1
            c2.FixedHeight = 12.8
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(ubs2, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 15
            c2.Rowspan = 1
            c2.FixedHeight = 12.8
            table.AddCell(c2)

            ' Microzone is a one-of-three choice, with 0 for none. It is drawn after a 16-column
            ' gap in cells of 4, 8 and 12 columns: 16 + 4 + 8 + 12 = 40.
            Dim zona1, zona2, zona3 As String
            If int_zona_ms = "1" Then
                zona1 = "     l"
                zona2 = " "
                zona3 = " "
            ElseIf int_zona_ms = "2" Then
                zona1 = " "
                zona2 = "     l"
                zona3 = " "
            ElseIf int_zona_ms = "3" Then
                zona1 = " "
                zona2 = " "
                zona3 = "   l"
            ElseIf int_zona_ms = "0" Then
                zona1 = " "
                zona2 = " "
                zona3 = " "
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 16
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(zona1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(zona2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 8
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(zona3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 12
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            'inst_agr_fran
            Dim int_ai_1, int_ai_2, int_ai_3, int_ai_4, int_ai_5 As String
            ' Five independent instability flags are each ticked when their cell is -1. A
            ' 10-column gap and cells of 4, 5, 8, 8 and 5 columns make exactly 40.
            If int_inst_agr_fran = "-1" Then
                int_ai_1 = " 3"
            Else
                int_ai_1 = " "
            End If
            If int_inst_agr_liq = "-1" Then
                int_ai_2 = " 3"
            Else
                int_ai_2 = " "
            End If
            If int_inst_agr_fag = "-1" Then
                int_ai_3 = "  3"
            Else
                int_ai_3 = " "
            End If
            If int_inst_agr_ced = "-1" Then
                int_ai_4 = "  3"
            Else
                int_ai_4 = " "
            End If
            If int_inst_agr_cav = "-1" Then
                int_ai_5 = " 3"
            Else
                int_ai_5 = " "
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 10
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_ai_1, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_ai_2, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_ai_3, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 8
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)
            c2 = New PdfPCell(New Phrase(int_ai_4, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 8
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_ai_5, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            ' Three independent landslide flags follow a 14-column gap, each ticked when -1: 14 +
            ' 13 + 8 + 5 = 40.
            Dim agr1, agr2, agr3 As String
            If int_agr_ar = "-1" Then
                agr1 = " 3"
            Else
                agr1 = " "
            End If

            If int_agr_mont = "-1" Then
                agr2 = "  3"
            Else
                agr2 = " "
            End If

            If int_agr_val = "-1" Then
                agr3 = " 3"
            Else
                agr3 = " "
            End If
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 14
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(agr1, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)
            c2 = New PdfPCell(New Phrase(agr2, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 8
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(agr3, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)
            'pai
            Dim tipocon1, tipocon2, tipocon3, tipocon4 As String
            ' The pai value is a one-of-four choice, with 0 for none. Its dots go into cells of 3,
            ' 4, 3 and 12 columns after a 13-column gap, 35 columns in all.
            If int_tipo_sorg = "1" Then
                tipocon1 = "l"
                tipocon2 = " "
                tipocon3 = " "
                tipocon4 = " "
            ElseIf int_tipo_sorg = "2" Then
                tipocon1 = " "
                tipocon2 = "    l"
                tipocon3 = " "
                tipocon4 = " "
            ElseIf int_tipo_sorg = "3" Then
                tipocon1 = " "
                tipocon2 = " "
                tipocon3 = "l"
                tipocon4 = " "
            ElseIf int_tipo_sorg = "4" Then
                tipocon1 = " "
                tipocon2 = " "
                tipocon3 = " "
                tipocon4 = "  l"
            ElseIf int_tipo_sorg = "0" Then
                tipocon1 = " "
                tipocon2 = " "
                tipocon3 = " "
                tipocon4 = " "
            End If

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(tipocon1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(tipocon2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(tipocon3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(tipocon4, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 12
            c2.Rowspan = 1
            c2.FixedHeight = 12
            table.AddCell(c2)

            'alluvio
            Dim si3, Pasi3 As String
            ' The alluvio flag is a yes/no pair. Its 2 + 3 columns finish the row started by the
            ' pai boxes: 35 + 5 = 40.
            If int_cond_sorg = "-1" Then
                si3 = "l"
                Pasi3 = " "
            Else
                si3 = " "
                Pasi3 = "  l"
            End If
            c2 = New PdfPCell(New Phrase(si3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Pasi3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 12.6
            table.AddCell(c2)
            '*************************************************************
            'codice uso attuale
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8.0!)))
            ' A blank, full-width band 19 points high skips the printed area above the current-use
            ' line.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 40
            c2.Rowspan = 1
            c2.FixedHeight = 19
            table.AddCell(c2)

            ' A 13-column gap, then the current-use text over 27 columns: 13 + 27 = 40.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 13
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_uso_atto, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 27
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            'restaurazione 1 e 2
            Dim rest1, rest2, rest3, rest4, rest5, rest6, rest7 As String
            ' Seven independent use flags, uso_a to uso_g, each become a check mark padded four
            ' spaces when their cell is -1. They are drawn over three table rows, reading down the
            ' form: a, d and g on the first, b and e on the second, c and f on the third. Each
            ' tick is followed by its uso_x_1 number.
            If int_uso_a = "-1" Then
                rest1 = "    3"
            Else
                rest1 = " "
            End If
            If int_uso_b = "-1" Then
                rest2 = "    3"
            Else
                rest2 = " "
            End If
            If int_uso_c = "-1" Then
                rest3 = "    3"
            Else
                rest3 = " "
            End If
            If int_uso_d = "-1" Then
                rest4 = "    3"
            Else
                rest4 = " "
            End If
            If int_uso_e = "-1" Then
                rest5 = "    3"
            Else
                rest5 = " "
            End If
            If int_uso_f = "-1" Then
                rest6 = "    3"
            Else
                rest6 = " "
            End If
            If int_uso_g = "-1" Then
                rest7 = "    3"
            Else
                rest7 = " "
            End If

            ' First row: a 9-column gap, then groups of tick 7, number 2 and gap 2, with the last
            ' group having no gap: 9 + 11 + 11 + 9 = 40.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(rest1, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            ' Each companion number is an Integer printed right-aligned in 2 columns, so a zero
            ' prints as 0 rather than a blank.
            c2 = New PdfPCell(New Phrase(int_uso_a_1, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 16
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(rest4, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_uso_d_1, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 16
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(rest7, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_uso_g_1, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 16
            c2.HorizontalAlignment = 2
            table.AddCell(c2)
            '*************************************************************
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            ' Second row: b and e use the same 7 + 2 slots as above, and an 11-column filler takes
            ' the place of the g group: 9 + 7 + 2 + 2 + 7 + 2 + 11 = 40.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(rest2, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_uso_b_1, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 16
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(rest5, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_uso_e_1, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 16
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 11
            c2.Rowspan = 1
            c2.FixedHeight = 16
            table.AddCell(c2)
            '*************************************************************
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            ' The third row holds c and f with the same spacing, but its cells are 15 points high
            ' instead of 16.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(rest3, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_uso_c_1, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 15
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(rest6, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 7
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(int_uso_f_1, FontFactory.GetFont("Helvetica", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 15
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 11
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            'epoche
            Dim Epoca1, Epoca2, Epoca3, Epoca4, Epoca5, Epoca6, Epoca7, Epoca8 As String
            ' Eight independent period flags each become a check mark when their cell is -1. The
            ' padding varies from one to seven spaces to place each tick inside its printed box.
            If int_epoca_1 = "-1" Then
                Epoca1 = " 3"
            Else
                Epoca1 = " "
            End If
            If int_epoca_2 = "-1" Then
                Epoca2 = "   3"
            Else
                Epoca2 = " "
            End If
            If int_epoca_3 = "-1" Then
                Epoca3 = "     3"
            Else
                Epoca3 = " "
            End If
            If int_epoca_4 = "-1" Then
                Epoca4 = "       3"
            Else
                Epoca4 = " "
            End If
            If int_epoca_5 = "-1" Then
                Epoca5 = "   3"
            Else
                Epoca5 = " "
            End If
            If int_epoca_6 = "-1" Then
                Epoca6 = "     3"
            Else
                Epoca6 = " "
            End If
            If int_epoca_7 = "-1" Then
                Epoca7 = " 3"
            Else
                Epoca7 = " "
            End If
            If int_epoca_8 = "-1" Then
                Epoca8 = "   3"
            Else
                Epoca8 = " "
            End If

            ' A 12-column gap and eight cells of 3, 3, 3, 4, 3, 4, 3 and 5 columns give 12 + 28 =
            ' 40, one row 16.5 points high.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 12
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Epoca1, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Epoca2, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Epoca3, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Epoca4, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Epoca5, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Epoca6, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Epoca7, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(Epoca8, FontFactory.GetFont("ZapfDingbats", 8.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.FixedHeight = 16.5
            table.AddCell(c2)
            '*************************************************************
            'utilizzazione e occupanti
            Dim utiliz1, utiliz2, utiliz3, utiliz4, utiliz5, utiliz6, utiliz7 As String
            ' Use level is a one-of-seven choice, values 1 to 7 with 0 for none, and each box has
            ' its own padding.
            If int_utilizz = "1" Then
                utiliz1 = "l"
                utiliz2 = " "
                utiliz3 = " "
                utiliz4 = " "
                utiliz5 = " "
                utiliz6 = " "
                utiliz7 = " "
            ElseIf int_utilizz = "2" Then
                utiliz1 = " "
                utiliz2 = "   l"
                utiliz3 = " "
                utiliz4 = " "
                utiliz5 = " "
                utiliz6 = " "
                utiliz7 = " "
            ElseIf int_utilizz = "3" Then
                utiliz1 = " "
                utiliz2 = " "
                utiliz3 = "  l"
                utiliz4 = " "
                utiliz5 = " "
                utiliz6 = " "
                utiliz7 = " "
            ElseIf int_utilizz = "4" Then
                utiliz1 = " "
                utiliz2 = " "
                utiliz3 = " "
                utiliz4 = "l"
                utiliz5 = " "
                utiliz6 = " "
                utiliz7 = " "
            ElseIf int_utilizz = "5" Then
                utiliz1 = " "
                utiliz2 = " "
                utiliz3 = " "
                utiliz4 = " "
                utiliz5 = "   l"
                utiliz6 = " "
                utiliz7 = " "
            ElseIf int_utilizz = "6" Then
                utiliz1 = " "
                utiliz2 = " "
                utiliz3 = " "
                utiliz4 = " "
                utiliz5 = " "
                utiliz6 = "l"
                utiliz7 = " "
            ElseIf int_utilizz = "7" Then
                utiliz1 = " "
                utiliz2 = " "
                utiliz3 = " "
                utiliz4 = " "
                utiliz5 = " "
                utiliz6 = " "
                utiliz7 = "   l"
            ElseIf int_utilizz = "0" Then
                utiliz1 = " "
                utiliz2 = " "
                utiliz3 = " "
                utiliz4 = " "
                utiliz5 = " "
                utiliz6 = " "
                utiliz7 = " "
            End If

            ' A 9-column gap and boxes of 2, 3, 3, 4, 5, 3 and 11 columns add up to 9 + 31 = 40.
            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 9
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(utiliz1, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 2
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(utiliz2, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(utiliz3, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(utiliz4, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 4
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(utiliz5, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 5
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(utiliz6, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 3
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase(utiliz7, FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 11
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)
            'occupanti
            c2 = New PdfPCell(New Phrase(int_occupanti, FontFactory.GetFont("Helvetica", 8.0!)))
            ' Occupants, an Integer, is right-aligned over 14 columns, and the 26-column filler
            ' completes the last row (14 + 26 = 40). Filling that row matters because iText drops
            ' a table's final row if its columns are not all filled.
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 14
            c2.Rowspan = 1
            c2.FixedHeight = 15
            c2.HorizontalAlignment = 2
            table.AddCell(c2)

            c2 = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6.0!)))
            c2.Border = Rectangle.NO_BORDER
            c2.Colspan = 26
            c2.Rowspan = 1
            c2.FixedHeight = 15
            table.AddCell(c2)

            ' The table is added after the image so it is drawn on top of it. Close finishes the
            ' PDF; the FileStream is closed after it, as the writer leaves it open. An
            ' exception earlier in the row skips this point, leaving the stream open and the file
            ' incomplete, and no later rows are processed.
            doc.Add(table)
            ' Close the Document to release resources.
            doc.Close()
            flusso.Close()
        Next
    End Sub

End Class
