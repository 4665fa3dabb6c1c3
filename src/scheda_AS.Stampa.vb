' Builds a one-page PDF copy of the record shown on the form. A scan of the printed sheet is
' placed beneath the content, and a borderless 40-column table is laid over it so that each value
' lands in the matching box of the scan. Text fields go into Helvetica 9 cells. Radio-button
' groups become ZapfDingbats filled circles and check boxes become ZapfDingbats check marks, each
' nudged inside its cell with leading spaces. Placement rests entirely on column spans and fixed
' row heights, so the order in which cells are added is the layout itself. The output path is kept
' in the class field sfilestr.
Imports System.Data.OleDb
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html

Partial Public Class scheda_AS
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the form's controls directly and writes the PDF in one pass. The Substring calls below
    ''' assume TXBid_as holds at least six characters and DTPdata text at least ten; shorter text
    ''' makes Substring throw ArgumentOutOfRangeException before anything is written.
    ''' </summary>
    Private Sub STAMPAPDF()
        ' A4 is 595 by 842 points. The four zero margins let the background image start at the
        ' top-left corner of the page, so the overlay table measures from the same origin as the
        ' scan.
        Dim pdfdoc As New Document(PageSize.A4, 0, 0, 0, 0)
        ' Paths are resolved against the folder holding the executable, not the current directory.
        ' The background images and the stampe folder must therefore sit beside the program.
        Dim percorsoesecuzione As String = System.Windows.Forms.Application.StartupPath & "\"
        ' Example: an id of ABC123XYZ gives stampe\CLE_ABC123\archivio_AS\AS_ABC123XYZ.pdf under
        ' the startup folder. The first six characters choose the subfolder and the whole id names
        ' the file.
        sfilestr = percorsoesecuzione & "stampe\CLE_" & TXBid_as.Text.Substring(0, 6) & "\archivio_AS\AS_" & TXBid_as.Text & ".pdf"
        ' These are declared as String, yet most are first loaded from Boolean Checked properties,
        ' which implicit conversion turns into the text True or False. The branches further down
        ' always replace that text with a mark or a space before anything is printed.
        Dim path_1, path_2, conn_1, conn_2, conn_3, conn_4, reg_1, reg_2, reg_3, reg_4, reg_5, reg_6, reg_7, reg_8, reg_9, reg_0, vul_1, vul_2, vul_3, vul_4, vul_5, vul_6, vul_7, vul_8, vul_9, vul_0, vul_a, vul_b, inf_1, inf_2, inf_3, inf_4, mor_1, mor_2, mor_3, ubi_1, ubi_2, zon_1, zon_2, zon_3, inst_1, inst_2, inst_3, inst_4, inst_5, basi_1, basi_2, basi_3, r_1, r_2, r_3, r_4, alluv_1, alluv_2 As String
        Dim image_1 As iTextSharp.text.Image
        Dim table_1 As PdfPTable
        Dim cella As PdfPCell

        '---------------------------------------------------------------------------------------------------------------
        'definisco indirizzi X immagini

        path_1 = percorsoesecuzione & "schedaAS_1.jpg"
        path_2 = percorsoesecuzione & "schedaAS_2.jpg"

        '---------------------------------------------------------------------------------------------------------------
        'creo il documento pdf

        Dim flusso As New FileStream(sfilestr, FileMode.Create)
        ' GetInstance binds a writer to the document and the stream, and it must precede Open so
        ' that content added later reaches the file. FileMode.Create overwrites an existing file
        ' of the same name. FileStream does not create missing folders, so the CLE_ and
        ' archivio_AS folders must already exist or the constructor above throws.
        PdfWriter.GetInstance(pdfdoc, flusso)

        ' Once the document is open, every Add below is written to the stream in the order it is
        ' called.
        pdfdoc.Open()

        ' The scan of the printed sheet is added first, so the table that follows is positioned
        ' against the same page.
        image_1 = iTextSharp.text.Image.GetInstance(path_1)
        ' ScalePercent sizes the image from its pixel dimensions. For example, an image 2480
        ' pixels wide at 24 percent becomes 595.2 points, the width of A4. SetDpi only records a
        ' resolution in the image and does not change the size set here.
        image_1.ScalePercent(24)
        image_1.SetDpi(300, 300)
        ' 8 is iText's Image.UNDERLYING flag: the image is drawn behind the page content rather
        ' than in the text flow. This lets the table added later overlay the scan.
        image_1.Alignment = 8

        pdfdoc.Add(image_1)

        ' There are 40 equal columns. A cell's horizontal place is decided by how many columns the
        ' cells before it in the same row have used, and a row closes once 40 columns are filled.
        ' Changing one span therefore moves every later cell in that row.
        table_1 = New PdfPTable(40)
        ' 83.2 percent of the 595-point page width is about 495 points, so each column is about
        ' 12.4 points wide. The table is centered by default, leaving about 50 points on either
        ' side.
        table_1.WidthPercentage = 83.2
        ' This full-width blank cell, 130 points high, moves the first row of data down past the
        ' heading area of the scan.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 40
        cella.Rowspan = 1
        cella.FixedHeight = 130
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 13
        cella.Rowspan = 1
        cella.FixedHeight = 15.7
        table_1.AddCell(cella)
        ' DTPdata text is split by position and must read like dd/mm/yyyy: two characters from
        ' index 0, two from index 3 and four from index 6. For example, the text 12/34/5678 gives
        ' 12, 34 and 5678. The day cell covers columns 14 to 16, after the 13-column blank.
        ' Alignment 0 is left in iText; the value 2 used further down is right.
        cella = New PdfPCell(New Phrase(DTPdata.Text.Substring(0, 2), FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 03
        cella.Rowspan = 1
        cella.FixedHeight = 15.7
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        ' The month occupies columns 17 to 19, directly after the day.
        cella = New PdfPCell(New Phrase(DTPdata.Text.Substring(3, 2), FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 03
        cella.Rowspan = 1
        cella.FixedHeight = 15.7
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        ' The four-character year spans columns 20 to 28, and the 12-column blank after it
        ' completes the 40 columns of this row.
        cella = New PdfPCell(New Phrase(DTPdata.Text.Substring(6, 4), FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 09
        cella.Rowspan = 1
        cella.FixedHeight = 15.7
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 12
        cella.Rowspan = 1
        cella.FixedHeight = 15.7
        table_1.AddCell(cella)

        '-----RIGA C27---------------------------------------------------------------------
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 13
        cella.Rowspan = 1
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        ' The name goes in a 16-column left-aligned cell after a 13-column blank, and the code
        ' from TXBistat1 is right-aligned in the next three columns. The next two rows repeat this
        ' layout with CMBprovincia/TXBistat2 and CMBcomune/TXBistat3.
        cella = New PdfPCell(New Phrase(CMBregione.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.HorizontalAlignment = 0
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBistat1.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 03
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 09
        cella.Rowspan = 1
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)

        '-----RIGA B21---------------------------------------------------------------------
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 13
        cella.Rowspan = 1
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        ' This has the same spans and 15.9-point height as the CMBregione row, so the two values
        ' stack one scan line apart.
        cella = New PdfPCell(New Phrase(CMBprovincia.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.HorizontalAlignment = 0
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBistat2.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 03
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 09
        cella.Rowspan = 1
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)

        '-----RIGA B20---------------------------------------------------------------------
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 13
        cella.Rowspan = 1
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        ' This is the third row of the same pattern; its code cell's right edge falls at column
        ' 32, as in the two rows above.
        cella = New PdfPCell(New Phrase(CMBcomune.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.HorizontalAlignment = 0
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBistat3.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 03
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 09
        cella.Rowspan = 1
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)

        '-----RIGA B19---------------------------------------------------------------------
        cella = New PdfPCell(New Phrase(""))
        ' This is the only spacer built without a font; since it holds no text, it renders the
        ' same as the other blanks.
        cella.Border = 0
        cella.Colspan = 13
        cella.Rowspan = 1
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(CMBlocalità.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.HorizontalAlignment = 0
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBistat4.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        ' Here the code cell spans five columns, not three, so TXBistat4's right-aligned text ends
        ' at column 34 rather than 32. The trailing blank shrinks from nine columns to seven.
        cella.Colspan = 05
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 07
        cella.Rowspan = 1
        cella.FixedHeight = 15.9
        table_1.AddCell(cella)

        ' TXBsezione is right-aligned across 33 columns, so it ends at column 33, and the 7-column
        ' blank after it completes the row.
        cella = New PdfPCell(New Phrase(TXBsezione.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 33
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15
        table_1.AddCell(cella)


        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 07
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)
        ' A new row starts here. TXBid_aggreg is right-aligned to end at column 24, TXBid_aggreg_2
        ' fills columns 25 to 27, and a 13-column blank completes the row.
        cella = New PdfPCell(New Phrase(TXBid_aggreg.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 24
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)
        ' The three-column cell keeps this second value close to the first, with only its own
        ' right alignment separating them.
        cella = New PdfPCell(New Phrase(TXBid_aggreg_2.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 03
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 13
        cella.Rowspan = 1
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)
        ' TXBid_area ends at column 24, and the 16-column blank completes its row. The two rows
        ' that follow put one pair of TXBid_infra fields each into the same 24 + 16 split, both
        ' right-aligned.
        cella = New PdfPCell(New Phrase(TXBid_area.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 24
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)
        ' In each TXBid_infra pair, the first value ends at column 24 and the second at column 40.
        cella = New PdfPCell(New Phrase(TXBid_infra_a.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 24
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBid_infra_b.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBid_infra_c.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 24
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBid_infra_d.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.HorizontalAlignment = 2
        cella.FixedHeight = 15.5
        table_1.AddCell(cella)


        ' This full-width blank, 35 points high, skips a band of the scan that has no fields to
        ' fill.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 40
        cella.Rowspan = 1
        cella.FixedHeight = 35
        table_1.AddCell(cella)

        ' Each of the next three values takes a whole row and is right-aligned, so it ends at the
        ' table's right edge. Each row is 14.3 points high.
        cella = New PdfPCell(New Phrase(TXBunità_st.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 40
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBedifici_st.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 40
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBunità_GL.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 40
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        ' Several values now share rows of the same 14.3-point height. TXBmurat ends at column 17
        ' and TXBca at column 25.
        cella = New PdfPCell(New Phrase(TXBmurat.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 17
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBca.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 08
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBaltreUS.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBaltezza.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 17
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBsuperf.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 23
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBpiani_min.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBpiani_max.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 18
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 06
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBlungh.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 35
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 5
        cella.Rowspan = 1
        cella.FixedHeight = 14.3
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(TXBn_interf.Text, FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 34
        cella.Rowspan = 1
        cella.FixedHeight = 15
        cella.HorizontalAlignment = 2
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        cella.Border = 0
        cella.Colspan = 6
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)

        '-------------------------------------------------------------------------------'
        '-------------------------------------------------------------------------------'
        '-------------------------------------------------------------------------------'
        '-------------------------------------------------------------------------------'
        conn_1 = RBTconnes_1_sì.Checked
        conn_2 = RBTconnes_1_no.Checked
        ' The Boolean is compared with the literal "true" through implicit conversion under Option
        ' Strict Off, so the test holds when the button is checked. The yes mark is the
        ' ZapfDingbats lowercase l, a filled circle. Its four leading spaces shift it right, since
        ' a ZapfDingbats space is 0.278 em, about 1.7 points at size 6.
        If RBTconnes_1_sì.Checked = "true" Then
            conn_1 = "    l"
            conn_2 = " "

        Else
            ' The no mark uses two leading spaces instead of four, so it sits about 3.3 points in
            ' from the start of its cell.
            If RBTconnes_1_no.Checked = "true" Then
                conn_1 = " "
                conn_2 = "  l"

            Else
                ' This test is reached only when neither button is checked, so it always holds.
                ' Both cells then print a single space, leaving the printed boxes empty.
                If RBTconnes_1_sì.Checked = "false" And RBTconnes_1_no.Checked = "false" Then
                    conn_1 = " "
                    conn_2 = " "

                End If
            End If

        End If

        ' The blank also uses ZapfDingbats at size 6, matching the mark cells in its row. The
        ' 14-point fixed height steps the table down one line of the scan per question.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        ' This cell covers columns 37–38, about 24.8 points wide. With left alignment and the
        ' default 2-point padding, the circle begins about 2 + 4 × 1.7 ≈ 8.7 points from the
        ' cell's left edge.
        cella = New PdfPCell(New Phrase(conn_1, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        ' The no mark's two spaces put the circle about 2 + 3.3 ≈ 5.3 points into columns 39–40.
        cella = New PdfPCell(New Phrase(conn_2, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        ' The second yes/no question uses the same mapping and the same 36 + 2 + 2 layout as the
        ' first.
        conn_3 = RBTconnes_2_sì.Checked
        conn_4 = RBTconnes_2_no.Checked
        If RBTconnes_2_sì.Checked = "true" Then
            conn_3 = "    l"
            conn_4 = " "

        Else
            If RBTconnes_2_no.Checked = "true" Then
                conn_3 = " "
                conn_4 = "  l"

            Else
                If RBTconnes_2_sì.Checked = "false" And RBTconnes_2_no.Checked = "false" Then
                    conn_3 = " "
                    conn_4 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(conn_3, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(conn_4, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)


        ' Five RBTregol questions follow, each with the identical branch chain and row layout.
        ' Only their last three rows are 14.5 points high instead of 14.
        reg_1 = RBTregol_1_sì.Checked
        reg_2 = RBTregol_1_no.Checked
        If RBTregol_1_sì.Checked = "true" Then
            reg_1 = "    l"
            reg_2 = " "

        Else
            If RBTregol_1_no.Checked = "true" Then
                reg_1 = " "
                reg_2 = "  l"

            Else
                If RBTregol_1_sì.Checked = "false" And RBTregol_1_no.Checked = "false" Then
                    reg_1 = " "
                    reg_2 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_1, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_2, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        reg_3 = RBTregol_2_sì.Checked
        reg_4 = RBTregol_2_no.Checked
        If RBTregol_2_sì.Checked = "true" Then
            reg_3 = "    l"
            reg_4 = " "

        Else
            If RBTregol_2_no.Checked = "true" Then
                reg_3 = " "
                reg_4 = "  l"

            Else
                If RBTregol_2_sì.Checked = "false" And RBTregol_2_no.Checked = "false" Then
                    reg_3 = " "
                    reg_4 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_3, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_4, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        reg_5 = RBTregol_3_sì.Checked
        reg_6 = RBTregol_3_no.Checked
        If RBTregol_3_sì.Checked = "true" Then
            reg_5 = "    l"
            reg_6 = " "

        Else
            If RBTregol_3_no.Checked = "true" Then
                reg_5 = " "
                reg_6 = "  l"

            Else
                If RBTregol_3_sì.Checked = "false" And RBTregol_3_no.Checked = "false" Then
                    reg_5 = " "
                    reg_6 = " "

                End If
            End If

        End If

        ' From this row the height is 14.5 points. Over these three rows, the extra half point
        ' moves later rows 1.5 points further down than 14-point rows would.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_5, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_6, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        reg_7 = RBTregol_4_sì.Checked
        reg_8 = RBTregol_4_no.Checked
        If RBTregol_4_sì.Checked = "true" Then
            reg_7 = "    l"
            reg_8 = " "

        Else
            If RBTregol_4_no.Checked = "true" Then
                reg_7 = " "
                reg_8 = "  l"

            Else
                If RBTregol_4_sì.Checked = "false" And RBTregol_4_no.Checked = "false" Then
                    reg_7 = " "
                    reg_8 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_7, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_8, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        reg_9 = RBTregol_5_sì.Checked
        reg_0 = RBTregol_5_no.Checked
        If RBTregol_5_sì.Checked = "true" Then
            reg_9 = "    l"
            reg_0 = " "

        Else
            If RBTregol_5_no.Checked = "true" Then
                reg_9 = " "
                reg_0 = "  l"

            Else
                If RBTregol_5_sì.Checked = "false" And RBTregol_5_no.Checked = "false" Then
                    reg_9 = " "
                    reg_0 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_9, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(reg_0, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        ' Six RBTvuln questions follow in the same pattern. Their fifth and sixth pairs are
        ' vul_9/vul_0 and vul_a/vul_b, and only those last two rows are 14.5 points high.
        vul_1 = RBTvuln_1_sì.Checked
        vul_2 = RBTvuln_1_no.Checked
        If RBTvuln_1_sì.Checked = "true" Then
            vul_1 = "    l"
            vul_2 = " "

        Else
            If RBTvuln_1_no.Checked = "true" Then
                vul_1 = " "
                vul_2 = "  l"

            Else
                If RBTvuln_1_sì.Checked = "false" And RBTvuln_1_no.Checked = "false" Then
                    vul_1 = " "
                    vul_2 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_1, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_2, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        vul_3 = RBTvuln_2_sì.Checked
        vul_4 = RBTvuln_2_no.Checked
        If RBTvuln_2_sì.Checked = "true" Then
            vul_3 = "    l"
            vul_4 = " "

        Else
            If RBTvuln_2_no.Checked = "true" Then
                vul_3 = " "
                vul_4 = "  l"

            Else
                If RBTvuln_2_sì.Checked = "false" And RBTvuln_2_no.Checked = "false" Then
                    vul_3 = " "
                    vul_4 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_3, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_4, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        vul_5 = RBTvuln_3_sì.Checked
        vul_6 = RBTvuln_3_no.Checked
        If RBTvuln_3_sì.Checked = "true" Then
            vul_5 = "    l"
            vul_6 = " "

        Else
            If RBTvuln_3_no.Checked = "true" Then
                vul_5 = " "
                vul_6 = "  l"

            Else
                If RBTvuln_3_sì.Checked = "false" And RBTvuln_3_no.Checked = "false" Then
                    vul_5 = " "
                    vul_6 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_5, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_6, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        vul_7 = RBTvuln_4_sì.Checked
        vul_8 = RBTvuln_4_no.Checked
        If RBTvuln_4_sì.Checked = "true" Then
            vul_7 = "    l"
            vul_8 = " "

        Else
            If RBTvuln_4_no.Checked = "true" Then
                vul_7 = " "
                vul_8 = "  l"

            Else
                If RBTvuln_4_sì.Checked = "false" And RBTvuln_4_no.Checked = "false" Then
                    vul_7 = " "
                    vul_8 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_7, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_8, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        vul_9 = RBTvuln_5_sì.Checked
        vul_0 = RBTvuln_5_no.Checked
        If RBTvuln_5_sì.Checked = "true" Then
            vul_9 = "    l"
            vul_0 = " "

        Else
            If RBTvuln_5_no.Checked = "true" Then
                vul_9 = " "
                vul_0 = "  l"

            Else
                If RBTvuln_5_sì.Checked = "false" And RBTvuln_5_no.Checked = "false" Then
                    vul_9 = " "
                    vul_0 = " "

                End If
            End If

        End If

        ' This is the first 14.5-point row of the RBTvuln group; the next row keeps that height.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_9, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_0, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        vul_a = RBTvuln_6_sì.Checked
        vul_b = RBTvuln_6_no.Checked
        If RBTvuln_6_sì.Checked = "true" Then
            vul_a = "    l"
            vul_b = " "

        Else
            If RBTvuln_6_no.Checked = "true" Then
                vul_a = " "
                vul_b = "  l"

            Else
                If RBTvuln_6_sì.Checked = "false" And RBTvuln_6_no.Checked = "false" Then
                    vul_a = " "
                    vul_b = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_a, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(vul_b, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14.5
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)


        ' Two RBTrinfor questions close the yes/no section, both in 14-point rows with marks in
        ' columns 37–38 and 39–40.
        inf_1 = RBTrinfor_1_sì.Checked
        inf_2 = RBTrinfor_1_no.Checked
        If RBTrinfor_1_sì.Checked = "true" Then
            inf_1 = "    l"
            inf_2 = " "

        Else
            If RBTrinfor_1_no.Checked = "true" Then
                inf_1 = " "
                inf_2 = "  l"

            Else
                If RBTrinfor_1_sì.Checked = "false" And RBTrinfor_1_no.Checked = "false" Then
                    inf_1 = " "
                    inf_2 = " "

                End If
            End If

        End If


        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        ' This is the same yes cell as in every earlier pair: a circle after four spaces, or a
        ' single space.
        cella = New PdfPCell(New Phrase(inf_1, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(inf_2, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)

        inf_3 = RBTrinfor_2_sì.Checked
        inf_4 = RBTrinfor_2_no.Checked
        If RBTrinfor_2_sì.Checked = "true" Then
            inf_3 = "    l"
            inf_4 = " "

        Else
            If RBTrinfor_2_no.Checked = "true" Then
                inf_3 = " "
                inf_4 = "  l"

            Else
                If RBTrinfor_2_sì.Checked = "false" And RBTrinfor_2_no.Checked = "false" Then
                    inf_3 = " "
                    inf_4 = " "

                End If
            End If

        End If

        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 36
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(inf_3, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(inf_4, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 14
        cella.HorizontalAlignment = 0
        table_1.AddCell(cella)


        ' Three mutually exclusive options are reduced to one mark. The first checked button, in
        ' the order 1, 2, 3, gets the filled circle, and the other two get a space.
        mor_1 = RBTmorf_1.Checked
        mor_2 = RBTmorf_2.Checked
        mor_3 = RBTmorf_3.Checked
        If RBTmorf_1.Checked = "true" Then
            mor_1 = "l"
            mor_2 = " "
            mor_3 = " "

        Else
            If RBTmorf_2.Checked = "true" Then
                mor_1 = " "
                ' mor_2 and mor_3 carry one leading space, while mor_1 has none.
                mor_2 = " l"
                mor_3 = " "


            Else
                If RBTmorf_3.Checked = "true" Then
                    mor_1 = " "
                    mor_2 = " "
                    mor_3 = " l"

                Else
                    ' This is reached only when none of the three is checked, and every cell then
                    ' prints a space.
                    If RBTmorf_1.Checked = "false" And RBTmorf_2.Checked = "false" And RBTmorf_3.Checked = "false" Then
                        mor_1 = " "
                        mor_2 = " "
                        mor_3 = " "

                    End If
                End If

            End If

        End If

        ' Unlike the yes/no rows, these marks sit at the left of wider cells. The blank takes
        ' columns 1–5, then cells cover 6–10, 11–19 and 20–40, so each circle appears near the
        ' start of its cell.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 5
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        ' mor_1 has no leading space, so its circle starts right at the padding edge of column 6.
        cella = New PdfPCell(New Phrase(mor_1, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 5
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(mor_2, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 9
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(mor_3, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 21
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)

        ' The check boxes are independent, so each gets its own If/Else rather than a chain. A
        ' ticked box prints the ZapfDingbats digit 3, a check mark, after two spaces; an unticked
        ' box prints a single space.
        ubi_1 = CKBubi_1.Checked
        ubi_2 = CKBubi_2.Checked
        If CKBubi_1.Checked = True Then
            ubi_1 = "  3"
        Else
            ubi_1 = " "
        End If
        If CKBubi_2.Checked = True Then
            ubi_2 = "  3"
        Else
            ubi_2 = " "
        End If
        ' The check-mark rows use size 8 rather than 6. In this 15-point row the blank takes
        ' columns 1–6, ubi_1 columns 7–23 and ubi_2 columns 24–40.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 06
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)
        ' At size 8 a ZapfDingbats space is about 2.2 points, so the two spaces put the check
        ' about 4.4 points past the padding of column 7.
        cella = New PdfPCell(New Phrase(ubi_1, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 17
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(ubi_2, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 17
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)

        ' This uses the same first-checked-wins chain as the RBTmorf group, and the all-false case
        ' again prints three spaces.
        zon_1 = RBTzona_1.Checked
        zon_2 = RBTzona_2.Checked
        zon_3 = RBTzona_3.Checked
        If RBTzona_1.Checked = "true" Then
            ' zon_1 and zon_2 use five leading spaces and zon_3 uses three. This gives each circle
            ' its own offset inside cells covering columns 17–20, 21–28 and 29–40.
            zon_1 = "     l"
            zon_2 = " "
            zon_3 = " "

        Else
            If RBTzona_2.Checked = "true" Then
                zon_1 = " "
                zon_2 = "     l"
                zon_3 = " "


            Else
                If RBTzona_3.Checked = "true" Then
                    zon_1 = " "
                    zon_2 = " "
                    zon_3 = "   l"

                Else
                    If RBTzona_1.Checked = "false" And RBTzona_2.Checked = "false" And RBTzona_3.Checked = "false" Then
                        zon_1 = " "
                        zon_2 = " "
                        zon_3 = " "

                    End If
                End If

            End If

        End If

        ' This 15-point row begins with a 16-column blank, so the first zona mark cannot start
        ' before column 17.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 16
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(zon_1, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 4
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(zon_2, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 8
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(zon_3, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 12
        cella.Rowspan = 1
        cella.FixedHeight = 15
        table_1.AddCell(cella)

        ' Five independent check boxes follow. Their leading spaces differ per box (one, one,
        ' four, two, one), so each check mark sits at a different offset inside its cell.
        inst_1 = CKBinst_1.Checked
        inst_2 = CKBinst_2.Checked
        inst_3 = CKBinst_3.Checked
        inst_4 = CKBinst_4.Checked
        inst_5 = CKBinst_5.Checked
        If CKBinst_1.Checked = True Then
            inst_1 = " 3"
        Else
            inst_1 = " "
        End If

        If CKBinst_2.Checked = True Then
            inst_2 = " 3"
        Else
            inst_2 = " "
        End If

        If CKBinst_3.Checked = True Then
            ' inst_3 has four leading spaces, about 8.9 points at size 8, the widest offset in
            ' this row.
            inst_3 = "    3"
        Else
            inst_3 = " "
        End If

        If CKBinst_4.Checked = True Then
            inst_4 = "  3"
        Else
            inst_4 = " "
        End If
        If CKBinst_5.Checked = True Then
            inst_5 = " 3"
        Else
            inst_5 = " "
        End If

        ' The columns are: blank 1–10, inst_1 11–14, inst_2 15–19, inst_3 20–27, inst_4 28–35 and
        ' inst_5 36–40, which makes 40 in all.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 10
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(inst_1, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 4
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(inst_2, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 5
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(inst_3, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 08
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(inst_4, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 08
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(inst_5, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 5
        cella.Rowspan = 1
        cella.FixedHeight = 14
        table_1.AddCell(cella)

        ' Three more independent check boxes, CKBlocal_1 to CKBlocal_3, are stored in basi_1 to
        ' basi_3. A ticked box gives a check mark after one or two spaces, and an unticked box
        ' gives a space.
        basi_1 = CKBlocal_1.Checked
        basi_2 = CKBlocal_2.Checked
        basi_3 = CKBlocal_3.Checked
        If CKBlocal_1.Checked = True Then
            basi_1 = " 3"
        Else
            basi_1 = " "
        End If
        If CKBlocal_2.Checked = True Then
            basi_2 = "  3"
        Else
            basi_2 = " "
        End If
        If CKBlocal_3.Checked = True Then
            basi_3 = " 3"
        Else
            basi_3 = " "
        End If
        ' This 13-point row has a blank in columns 1–14, then basi_1 in 15–27, basi_2 in 28–35 and
        ' basi_3 in 36–40.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 14
        cella.Rowspan = 1
        cella.FixedHeight = 13
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(basi_1, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 13
        cella.Rowspan = 1
        cella.FixedHeight = 13
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(basi_2, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 08
        cella.Rowspan = 1
        cella.FixedHeight = 13
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(basi_3, FontFactory.GetFont("ZapfDingbats", 8)))
        cella.Border = 0
        cella.Colspan = 05
        cella.Rowspan = 1
        cella.FixedHeight = 13
        table_1.AddCell(cella)

        ' Four mutually exclusive options are again resolved first-checked-wins, in the order 1 to
        ' 4. r_2 and r_4 carry leading spaces, while r_1 and r_3 have none.
        r_1 = RBTr_1.Checked
        r_2 = RBTr_2.Checked
        r_3 = RBTr_3.Checked
        r_4 = RBTr_4.Checked

        If RBTr_1.Checked = "true" Then
            r_1 = "l"
            r_2 = " "
            r_3 = " "
            r_4 = " "

        Else
            If RBTr_2.Checked = "true" Then
                r_1 = " "
                r_2 = "    l"
                r_3 = " "
                r_4 = " "


            Else
                If RBTr_3.Checked = "true" Then
                    r_1 = " "
                    r_2 = " "
                    r_3 = "l"
                    r_4 = " "

                Else
                    If RBTr_4.Checked = "true" Then
                        r_1 = " "
                        r_2 = " "
                        r_3 = " "
                        r_4 = "  l"

                    Else
                        ' This is reached only when none of the four buttons is checked, and all
                        ' four cells then print a space.
                        If RBTr_1.Checked = "false" And RBTr_2.Checked = "false" And RBTr_3.Checked = "false" And RBTr_4.Checked = "false" Then
                            r_1 = " "
                            r_2 = " "
                            r_3 = " "
                            r_4 = " "


                        End If
                    End If
                End If
            End If

        End If


        ' This group adds only 35 columns (13 + 3 + 4 + 3 + 12). The two RBTalluvio cells that
        ' follow take the last five, so both groups share one 12-point row. PdfPTable does not
        ' render a row until all 40 columns are filled, so dropping the alluvio cells would also
        ' drop the r marks.
        cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 13
        cella.Rowspan = 1
        cella.FixedHeight = 12
        table_1.AddCell(cella)
        ' r_1 sits in columns 14–16 with no leading space, and r_2 follows in columns 17–20 after
        ' four spaces.
        cella = New PdfPCell(New Phrase(r_1, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 3
        cella.Rowspan = 1
        cella.FixedHeight = 12
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(r_2, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 4
        cella.Rowspan = 1
        cella.FixedHeight = 12
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(r_3, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 3
        cella.Rowspan = 1
        cella.FixedHeight = 12
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(r_4, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 12
        cella.Rowspan = 1
        cella.FixedHeight = 12
        table_1.AddCell(cella)

        ' This yes/no pair is resolved like the earlier ones. Its yes circle is unindented and its
        ' no circle has two spaces.
        alluv_1 = RBTalluvio_sì.Checked
        alluv_2 = RBTalluvio_no.Checked

        If RBTalluvio_sì.Checked = "true" Then
            alluv_1 = "l"
            alluv_2 = " "

        Else
            If RBTalluvio_no.Checked = "true" Then
                alluv_1 = " "
                alluv_2 = "  l"

            Else
                If RBTalluvio_sì.Checked = "false" And RBTalluvio_no.Checked = "false" Then
                    alluv_1 = " "
                    alluv_2 = " "


                End If
            End If
        End If


        ' The yes mark fills columns 36–37 and the no mark columns 38–40, completing the row begun
        ' by the r cells.
        cella = New PdfPCell(New Phrase(alluv_1, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 2
        cella.Rowspan = 1
        cella.FixedHeight = 12
        table_1.AddCell(cella)
        cella = New PdfPCell(New Phrase(alluv_2, FontFactory.GetFont("ZapfDingbats", 6)))
        cella.Border = 0
        cella.Colspan = 3
        cella.Rowspan = 1
        cella.FixedHeight = 12
        table_1.AddCell(cella)

        ' The whole table is laid out only when it is added here. If its fixed heights exceed the
        ' space left on the A4 page, iText continues the remaining rows on a new page, where no
        ' background scan is drawn.
        pdfdoc.Add(table_1)
        ' Close finishes the PDF; the file stream is closed here, as the writer leaves it open. There
        ' is no Try/Finally, so if anything above throws, these lines are never reached and the file
        ' stays open and incomplete until the process lets it go.
        pdfdoc.Close()
        flusso.Close()

    End Sub

End Class
