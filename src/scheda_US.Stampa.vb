Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class scheda_US
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the survey sheet PDF. It draws the scanned form page as a background, then lays a
    ''' 40-column borderless table over it. Each cell's column span and fixed height place the
    ''' entered text or a tick mark on the matching box of the form. Only the first form image is
    ''' placed, so everything lands on one page.
    ''' </summary>
    Private Sub STAMPAPDF()


        ' All four margins are zero, so positions are measured from the page edge, the same origin
        ' as the scanned form. Non-zero margins would shift the whole overlay.
        Dim doc As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 0, 0, 0, 0)

        ' Application.StartupPath has no trailing backslash, so one is added here. The output
        ' folder and both form images are found relative to the program's folder.
        Dim GOEFfilepath As String = Application.StartupPath & "\"
        ' The folder is the first six characters of TXBid_us and the file name is the whole id. An
        ' id shorter than six characters makes Substring throw before any file is touched.
        ' sfilestr is not declared here, so it keeps this path after the method returns.
        sfilestr = GOEFfilepath & "stampe\" & "CLE_" & TXBid_us.Text.Substring(0, 6) & "\archivio_US\" & "US_" & TXBid_us.Text & ".pdf"
        ' The background scan must sit next to the executable. If it is missing, Image.GetInstance
        ' below throws after the output file has already been created.
        Dim sfilestr_2 As String = GOEFfilepath & "schedaUS_1.jpg"
        Dim sfilestr_3 As String = GOEFfilepath & "schedaUS_2.jpg"

        ' FileMode.Create overwrites an existing sheet for the same id. It does not create the
        ' "CLE_…\archivio_US" folder, so the FileStream constructor throws if that folder is
        ' missing.
        Dim flusso As New FileStream(sfilestr, FileMode.Create)
        ' GetInstance links the document to the stream and must come before doc.Open. From then
        ' on, everything added to doc is written into flusso.
        PdfWriter.GetInstance(doc, flusso)

        ' Open must come before every Add below.
        doc.Open()
        '*****************************carico immagine***********************************
        Dim logo As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(sfilestr_2)
        ' ScalePercent takes the image's pixel size as points and scales it. For example, a scan
        ' 2480 px wide at 24% becomes about 595 pt, the width of A4. A different scan resolution
        ' needs a matching percentage.
        logo.ScalePercent(24.0F)
        ' The 300 dpi matches the 24% scale: one pixel at 300 dpi is 72/300 = 0.24 pt, so the scan
        ' prints at its physical size.
        logo.SetDpi(300, 300)
        ' UNDERLYING draws the image behind the content, so the table added later prints on top of
        ' the form instead of after it.
        logo.Alignment = iTextSharp.text.Image.UNDERLYING
        ' Only this image is added, so the whole overlay must fit on one page. The fixed row
        ' heights below must together stay within the 842 pt height of A4, or the last rows fall
        ' onto a new page with no form behind them.
        doc.Add(logo)

        ' Forty equal columns give a fine horizontal grid for aligning marks with the form's
        ' boxes.
        Dim table As PdfPTable = New PdfPTable(40)
        ' With zero margins, 83.2% of the 595 pt A4 width is about 495 pt. Each of the 40 columns
        ' is then about 12.4 pt wide, and the table is centred by default.
        table.WidthPercentage = 83.2


        ' Cells fill the grid from left to right, and a row closes once its spans reach 40.
        ' Changing any Colspan, or adding or removing a cell, moves every later cell off its box
        ' on the form. Keep each row's spans summing to 40 when editing.
        Dim cell As PdfPCell
        ' This blank full-width row of 129 pt pushes the first filled row down to where the form's
        ' fields begin.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        ' Border 0 hides all four cell edges. Every cell below repeats it, so only the scanned
        ' form's own lines show.
        cell.Border = 0
        cell.Colspan = 40
        cell.Rowspan = 1
        ' A row takes the height of its tallest cell, so every row height here is a vertical
        ' offset on the form. Changing one FixedHeight moves all rows below it up or down against
        ' the background image.
        cell.FixedHeight = 129
        ' With zero margins and the table starting at the page top, this row ends 129 pt down, and
        ' the next row's text starts at that height on the form.
        table.AddCell(cell)

        ' The date row opens with a 13-column blank of about 161 pt. With the table's left edge
        ' about 50 pt from the page edge, the day lands near 211 pt from the left.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 13
        ' Every cell sets Rowspan 1, the default, so no cell reaches into a later row. A larger
        ' value would take columns away from the rows below it.
        cell.Rowspan = 1
        ' The date row runs from 129 to 143.5 pt below the top of the page.
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        ' Date parts are cut by position. The text must follow a dd?MM?yyyy layout of at least 10
        ' characters: characters 0–1 are the day, 3–4 the month and 6–9 the year. A shorter text
        ' makes Substring throw.
        cell = New PdfPCell(New Phrase(DTPdata.Text.Substring(0, 2), FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 14.5
        ' Alignment 0 is left and 2 is right. Names start at the left edge of their box, and codes
        ' end at the right edge.
        cell.HorizontalAlignment = 0
        table.AddCell(cell)

        ' The month cell starts right after the 3-column day cell, about 37 pt further right.
        cell = New PdfPCell(New Phrase(DTPdata.Text.Substring(3, 2), FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 14.5
        cell.HorizontalAlignment = 0
        table.AddCell(cell)

        ' The year takes four characters in a 9-column cell. The 12-column blank after it closes
        ' the row: 13+3+3+9+12 = 40.
        cell = New PdfPCell(New Phrase(DTPdata.Text.Substring(6, 4), FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 14.5
        cell.HorizontalAlignment = 0
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 12
        cell.Rowspan = 1
        ' The date row is 14.5 pt high, while the region, province and località rows below are 14.
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        ' From here, each place row pairs a 16-column name, aligned left, with a short code box
        ' aligned right, in the order region, province, comune, località.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 13
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' The 16 columns give the name about 198 pt, less 4 pt of padding.
        cell = New PdfPCell(New Phrase(CMBregione.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 16
        cell.Rowspan = 1
        cell.HorizontalAlignment = 0
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBistat1.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        ' The code is right-aligned in a 3-column cell, about 37 pt, so it ends flush with the box
        ' for the code.
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 13
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' The province row uses the same layout as the region row and is 14 pt high.
        cell = New PdfPCell(New Phrase(CMBprovincia.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 16
        cell.Rowspan = 1
        cell.HorizontalAlignment = 0
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' This code is right-aligned like TXBistat1, so codes of different lengths end at the same
        ' point.
        cell = New PdfPCell(New Phrase(TXBistat2.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 13
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(CMBcomune.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 16
        cell.Rowspan = 1
        cell.HorizontalAlignment = 0
        cell.FixedHeight = 14

        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBistat3.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' This filler is 14.5 pt while the other cells of the comune row are 14, so the whole row
        ' is 14.5 pt high.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        ' This blank has no font. With no text and a fixed height, a font would not change its
        ' size.
        cell = New PdfPCell(New Phrase(""))
        cell.Border = 0
        cell.Colspan = 13
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(CMBlocalità.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 16
        cell.Rowspan = 1
        cell.HorizontalAlignment = 0
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' The località code gets 5 columns, about 62 pt, where the other codes get 3.
        cell = New PdfPCell(New Phrase(TXBistat4.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' This 33-column, right-aligned cell puts the value at the far right of a wide row. The
        ' 7-column filler that follows completes the row.
        cell = New PdfPCell(New Phrase(TXBsezione.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        ' Right-aligned across 33 columns, the section value ends at about 50 + 33 × 12.38 − 2 ≈
        ' 456 pt from the page's left edge.
        cell.Colspan = 33
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' The two parts of the aggregate id print in separate cells, although valori stores them
        ' joined as one ID_aggr. The first part ends at column 25 and the second at column 28.
        cell = New PdfPCell(New Phrase(TXBid_aggreg.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 25
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBid_aggreg_2.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' Twelve columns complete the row: 25+3+12 = 40.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 12
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' The unit, area and four infrastructure ids each end at column 25 or 40, aligned right,
        ' so their last characters line up down the page.
        cell = New PdfPCell(New Phrase(TXBid_unità.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 25
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 15
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBid_area.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 25
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 15
        cell.Rowspan = 1
        cell.FixedHeight = 14
        table.AddCell(cell)

        ' The infrastructure ids come in pairs, a then b and c then d, on two rows of 14.5 pt.
        cell = New PdfPCell(New Phrase(TXBid_infra_a.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 25
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        ' The 14.5 pt height holds from here through the address row.
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBid_infra_b.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 15
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBid_infra_c.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 25
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBid_infra_d.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 15
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        ' The address row is a 13-column blank, 18 columns for the street and 9 for the house
        ' number: 13+18+9 = 40.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 13
        cell.Rowspan = 1
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        ' The street name starts about 213 pt from the page's left edge: 50 + 13 × 12.38, plus 2
        ' pt of default cell padding.
        cell = New PdfPCell(New Phrase(TXBindirizzo.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 18
        cell.Rowspan = 1
        cell.HorizontalAlignment = 0
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBcivico.Text, FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.HorizontalAlignment = 2
        ' Vertical alignment 5 centres the house number in its 14.5 pt cell.
        cell.VerticalAlignment = 5
        cell.FixedHeight = 14.5
        table.AddCell(cell)

        ' This blank 32 pt row skips the form's heading between the identification fields and the
        ' structural section.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 40
        cell.Rowspan = 1
        ' This 32 pt gap is the tallest blank after the 129 pt top row.
        cell.FixedHeight = 32
        table.AddCell(cell)

        ' The mark strings are declared here and set further down from their controls. The If
        ' chain after each assignment then replaces them.
        Dim ris10 As String = ""
        Dim ris11 As String = ""
        Dim ris12 As String = ""
        Dim ris13 As String = ""
        Dim ris17 As String = "❍"
        Dim ris18 As String = "❍"
        Dim ris20 As String = ""
        Dim ris21 As String = ""
        Dim ris22 As String = ""

        Dim ris24 As String = ""
        Dim ris25 As String = ""
        Dim ris29 As String = ""
        Dim ris30 As String = ""
        Dim ris33 As String = ""
        Dim ris34 As String = ""
        Dim ris35 As String = ""
        Dim ris36 As String = ""
        Dim ris37 As String = ""
        Dim ris38 As String = ""
        Dim ris39 As String = ""
        Dim ris40 As String = ""
        Dim ris41 As String = ""
        Dim ris42 As String = ""
        Dim ris43 As String = ""
        Dim ris44 As String = ""

        Dim ris48 As String = ""
        Dim ris49 As String = ""
        '************************cella QUADRO 3.1**************************************************************************************************

        ris17 = RBTisolato_sì.Checked
        ' Assigning a Boolean to a String stores "True" or "False". The If chain below covers
        ' every combination of the two states, so both strings are always replaced before they
        ' reach a cell.
        ris18 = RBTisolato_no.Checked

        ' Checked is compared with the string "true". Visual Basic converts the string to a
        ' Boolean, so this tests the button state. If more than one button were checked, the first
        ' in this order wins. The last branch covers the case where none is checked.
        If RBTisolato_sì.Checked = "true" Then
            ' In ZapfDingbats the letter "l" prints as a filled circle, which fills the round
            ' option box on the form.
            ris17 = "l"
            ' The unchecked option gets a single space, which prints as nothing.
            ris18 = " "
        ElseIf RBTisolato_no.Checked = "true" Then
            ris17 = " "
            ' Leading spaces move the circle right inside its cell. A ZapfDingbats space is 0.278
            ' em, so at 6 pt each space adds about 1.7 pt. " l" sits about 1.7 pt further right
            ' than "l".
            ris18 = " l"
        ElseIf RBTisolato_sì.Checked = "false" And RBTisolato_no.Checked = "false" Then
            ris17 = " "
            ris18 = " "
        End If

        ' This filler spans the form's labels before the first option box of the row.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 12
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        ' The span of each option cell is the distance to the next box. The mark sits at the
        ' cell's left edge, shifted by any leading spaces.
        cell = New PdfPCell(New Phrase(ris17, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        ' Two columns, about 24.8 pt, is the gap to the 'no' box. With 2 pt of padding, the 'sì'
        ' circle starts at about 50 + 12 × 12.38 + 2 ≈ 200 pt from the page's left edge.
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        ' The 'no' cell starts 14 columns in, and its single leading space puts the circle near 50
        ' + 14 × 12.38 + 2 + 1.7 ≈ 227 pt.
        cell = New PdfPCell(New Phrase(ris18, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        'QUADRO 3.3
        ris20 = RBTposizio_1.Checked
        ris21 = RBTposizio_2.Checked
        ris22 = RBTposizio_3.Checked

        ' The position marks follow scelto's numbering. valori stores scelto(RBTposizio_1,
        ' RBTposizio_2, RBTposizio_3), so a saved 2 matches the middle mark here.
        If RBTposizio_1.Checked = "true" Then
            ris20 = "l"
            ris21 = " "
            ris22 = " "
        ElseIf RBTposizio_2.Checked = "true" Then
            ris20 = " "
            ris21 = "l"
            ris22 = " "
        ElseIf RBTposizio_3.Checked = "true" Then
            ris20 = " "
            ris21 = " "
            ' The third position mark has one leading space, about 1.7 pt, inside a 10-column
            ' cell.
            ris22 = " l"
        ElseIf RBTposizio_1.Checked = "false" And RBTposizio_2.Checked = "false" And RBTposizio_3.Checked = "false" Then
            ris20 = " "
            ris21 = " "
            ris22 = " "
        End If
        ' The three position marks share the row with the isolation marks above. Together the
        ' spans 12+2+7+4+5+10 make up the 40 columns.
        cell = New PdfPCell(New Phrase(ris20, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        ' Four columns, about 49.5 pt, lead to the second position box.
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris21, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        ' Ten columns after the third mark close the row.
        cell = New PdfPCell(New Phrase(ris22, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 10
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        'QUADRO 3.4
        ris24 = RBTfronte_sì.Checked
        ris25 = RBTfronte_no.Checked
        If RBTfronte_sì.Checked = "true" Then
            ' Three leading spaces move the mark about 5 pt into its 2-column cell, which is about
            ' 24.8 pt wide.
            ris24 = "   l"
            ris25 = " "
        ElseIf RBTfronte_no.Checked = "true" Then
            ris24 = " "
            ris25 = "    l"
        ElseIf RBTfronte_sì.Checked = "false" And RBTfronte_no.Checked = "false" Then
            ris24 = " "
            ris25 = " "
        End If
        ' A 30-column blank, about 371 pt, puts the facade pair toward the right of the form:
        ' 30+2+8 = 40.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 30
        cell.Rowspan = 1
        ' From this row on, most rows of the structure section are 12.7 pt high.
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' The 'sì' mark starts at about 50 + 371 + 2 + 5 ≈ 428 pt from the page's left edge.
        cell = New PdfPCell(New Phrase(ris24, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris25, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 8
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        'QUADRO 3.6
        ris29 = RBTspec_sì.Checked
        ris30 = RBTspec_no.Checked
        If RBTspec_sì.Checked = "true" Then
            ris29 = "l"
            ris30 = " "
        ElseIf RBTspec_no.Checked = "true" Then
            ris29 = " "
            ris30 = " l"
        ElseIf RBTspec_sì.Checked = "false" And RBTspec_no.Checked = "false" Then
            ris29 = " "
            ris30 = " "
        End If
        ' The spec pair (12+2+7) and the specialis marks (3+4+8+4) make one 40-column row. The
        ' floor count, its blank and the four basement marks (14+14+2+2+2+6) make the next row.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 12
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' The spec 'sì' circle starts in column 13, the same column as the isolation 'sì' circle
        ' two rows up, because both follow a 12-column blank.
        cell = New PdfPCell(New Phrase(ris29, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris30, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        'QUADRO 3.8
        ris33 = RBTspecialis_1.Checked
        ris34 = RBTspecialis_2.Checked
        ris35 = RBTspecialis_3.Checked
        ris36 = RBTspecialis_4.Checked
        ' Specialis marks follow the order in which valori calls scelto, so a saved 3 matches the
        ' third cell here. riempivuoti flags this group only when spec is yes.
        If RBTspecialis_1.Checked = "true" Then
            ris33 = "l"
            ris34 = " "
            ris35 = " "
            ris36 = " "
        ElseIf RBTspecialis_2.Checked = "true" Then
            ris33 = " "
            ris34 = "    l"
            ris35 = " "
            ris36 = " "
        ElseIf RBTspecialis_3.Checked = "true" Then
            ris33 = " "
            ris34 = " "
            ris35 = "l"
            ris36 = " "
        ElseIf RBTspecialis_4.Checked = "true" Then
            ris33 = " "
            ris34 = " "
            ris35 = " "
            ris36 = " l"
        ElseIf RBTspecialis_1.Checked = "false" And RBTspecialis_2.Checked = "false" And RBTspecialis_3.Checked = "false" And RBTspecialis_4.Checked = "false" Then
            ris33 = " "
            ris34 = " "
            ris35 = " "
            ris36 = " "
        End If
        ' The specialis marks continue the spec row from column 22.
        cell = New PdfPCell(New Phrase(ris33, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris34, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris35, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 8
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris36, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' This numeric field uses Helvetica 8 rather than 9 to fit the smaller boxes of this
        ' section. It is right-aligned so the digits end at the box edge.
        cell = New PdfPCell(New Phrase(TXBn_piani.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        ' Aligned right across 14 columns, the floor count ends near 50 + 14 × 12.38 − 2 ≈ 221 pt
        ' from the left edge. After a save, a blank box has become "0" and prints as 0.
        cell.Colspan = 14
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        ' This 14-column blank lies between the floor count and the basement marks.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont(FontFactory.HELVETICA, 9)))
        cell.Border = 0
        cell.Colspan = 14
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        'QUADRO 3.10
        ris37 = RBTpiani_in_1.Checked 'altezza media interrato
        ris38 = RBTpiani_in_2.Checked
        ris39 = RBTpiani_in_3.Checked
        ris40 = RBTpiani_in_4.Checked
        ' When no basement option is checked, riempivuoti flags LBLint and all four cells here
        ' print blank.
        If RBTpiani_in_1.Checked = "true" Then
            ris37 = "l"
            ris38 = " "
            ris39 = " "
            ris40 = " "
        ElseIf RBTpiani_in_2.Checked = "true" Then
            ris37 = " "
            ris38 = "l"
            ris39 = " "
            ris40 = " "
        ElseIf RBTpiani_in_3.Checked = "true" Then
            ris37 = " "
            ris38 = " "
            ris39 = "l"
            ris40 = " "
        ElseIf RBTpiani_in_4.Checked = "true" Then
            ris37 = " "
            ris38 = " "
            ris39 = " "
            ris40 = "l"
        ElseIf RBTpiani_in_1.Checked = "false" And RBTpiani_in_2.Checked = "false" And RBTpiani_in_3.Checked = "false" And RBTpiani_in_4.Checked = "false" Then
            ris37 = " "
            ris38 = " "
            ris39 = " "
            ris40 = " "
        End If
        ' These four basement-floor marks use 2-column cells, about 24.8 pt each, because the
        ' form's boxes for this item are close together.
        cell = New PdfPCell(New Phrase(ris37, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        ' The 'sì' offsets have no leading spaces for the first three basement options, so those
        ' marks sit at the left of their 2-column cells.
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris38, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris39, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' Six columns after the fourth basement mark close the row.
        cell = New PdfPCell(New Phrase(ris40, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 6
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' This second group of four options shares the row with the basement marks above. Its
        ' spans continue the same row count.
        ris41 = RBTalt_piano_1.Checked 'altezza media interrato
        ris42 = RBTalt_piano_2.Checked
        ris43 = RBTalt_piano_3.Checked
        ris44 = RBTalt_piano_4.Checked
        If RBTalt_piano_1.Checked = "true" Then
            ris41 = " l"
            ris42 = " "
            ris43 = " "
            ris44 = " "
        ElseIf RBTalt_piano_2.Checked = "true" Then
            ris41 = " "
            ris42 = "l"
            ris43 = " "
            ris44 = " "
        ElseIf RBTalt_piano_3.Checked = "true" Then
            ris41 = " "
            ris42 = " "
            ' Five leading spaces, about 8.3 pt at size 6.
            ris43 = "     l"
            ris44 = " "
        ElseIf RBTalt_piano_4.Checked = "true" Then
            ris41 = " "
            ris42 = " "
            ris43 = " "
            ris44 = " l"
        ElseIf RBTalt_piano_1.Checked = "false" And RBTalt_piano_2.Checked = "false" And RBTalt_piano_3.Checked = "false" And RBTalt_piano_4.Checked = "false" Then
            ris41 = " "
            ris42 = " "
            ris43 = " "
            ris44 = " "
        End If
        ' This 9-column blank opens a new row. The four floor-height marks (3+3+4+17) and the
        ' total height with its blank (2+2) bring it to 40.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris41, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris42, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris43, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris44, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 17
        cell.Rowspan = 1
        ' Seventeen columns, about 210 pt, separate the fourth floor-height mark from the total
        ' height.
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' The total height gets only 2 columns, about 24.8 pt less cell padding. Text that does
        ' not fit the fixed height is not shown, so only a few characters print here.
        cell = New PdfPCell(New Phrase(TXBaltezza_tot.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        ' The digits end about 2 pt before the cell's right edge. Helvetica digits are 0.556 em,
        ' about 4.4 pt at size 8, so four digits (17.8 pt) fit in the roughly 20.8 pt inside the
        ' cell, and a fifth does not.
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        'QUADRO 3.12
        ris48 = RBTvolume_sì.Checked
        ris49 = RBTvolume_no.Checked
        ' With neither volume button checked, the last branch blanks both marks.
        If RBTvolume_sì.Checked = "true" Then
            ris48 = " l"
            ris49 = " "
        ElseIf RBTvolume_no.Checked = "true" Then
            ris48 = " "
            ris49 = "l"
        ElseIf RBTvolume_sì.Checked = "false" And RBTvolume_no.Checked = "false" Then
            ris48 = " "
            ris49 = " "
        End If
        ' The volume marks begin after a 9-column blank, the same blank used by the structure,
        ' masonry, pilastri, morphology, ownership and location rows. The first mark of each of
        ' these groups therefore starts in column 10, about 163 pt from the page's left edge.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' Volume 'sì' has one leading space, about 1.7 pt.
        cell = New PdfPCell(New Phrase(ris48, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris49, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 24
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' The area value is right-aligned across 24 columns, so it ends at the right edge of the
        ' form's box.
        cell = New PdfPCell(New Phrase(TXBsuperf.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 24
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        ' These seven options are exclusive, like the radio groups above. Each mark has its own
        ' leading spaces because the form's boxes are not evenly spaced.
        Dim ris51 As String = RBTstrutt_1.Checked
        Dim ris52 As String = RBTstrutt_2.Checked
        Dim ris53 As String = RBTstrutt_3.Checked
        Dim ris54 As String = RBTstrutt_4.Checked
        Dim ris55 As String = RBTstrutt_5.Checked
        Dim ris56 As String = RBTstrutt_6.Checked
        Dim ris57 As String = RBTstrutt_7.Checked

        ' With none of the seven structure options checked, the last branch blanks all seven, and
        ' riempivuoti marks LBLstr yellow.
        If RBTstrutt_1.Checked = "true" Then
            ris51 = " l"
            ris52 = " "
            ris53 = " "
            ris54 = " "
            ris55 = " "
            ris56 = " "
            ris57 = " "
        ElseIf RBTstrutt_2.Checked = "true" Then
            ris51 = " "
            ris52 = "l"
            ris53 = " "
            ris54 = " "
            ris55 = " "
            ris56 = " "
            ris57 = " "
        ElseIf RBTstrutt_3.Checked = "true" Then
            ris51 = " "
            ris52 = " "
            ris53 = "  l"
            ris54 = " "
            ris55 = " "
            ris56 = " "
            ris57 = " "
        ElseIf RBTstrutt_4.Checked = "true" Then
            ris51 = " "
            ris52 = " "
            ris53 = " "
            ris54 = "     l"
            ris55 = " "
            ris56 = " "
            ris57 = " "
        ElseIf RBTstrutt_5.Checked = "true" Then
            ris51 = " "
            ris52 = " "
            ris53 = " "
            ris54 = " "
            ris55 = "    l"
            ris56 = " "
            ris57 = " "
        ElseIf RBTstrutt_6.Checked = "true" Then
            ris51 = " "
            ris52 = " "
            ris53 = " "
            ris54 = " "
            ris55 = " "
            ris56 = "      l"
            ris57 = " "
        ElseIf RBTstrutt_7.Checked = "true" Then
            ris51 = " "
            ris52 = " "
            ris53 = " "
            ris54 = " "
            ris55 = " "
            ris56 = " "
            ris57 = "    l"
        ElseIf RBTstrutt_1.Checked = "false" And RBTstrutt_2.Checked = "false" And RBTstrutt_3.Checked = "false" And RBTstrutt_4.Checked = "false" And RBTstrutt_5.Checked = "false" And RBTstrutt_6.Checked = "false" And RBTstrutt_7.Checked = "false" Then
            ris51 = " "
            ris52 = " "
            ris53 = " "
            ris54 = " "
            ris55 = " "
            ris56 = " "
            ris57 = " "
        End If
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris51, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris52, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris53, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris54, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris55, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' Six leading spaces, about 10 pt, push the sixth mark into a 3-column cell of about 37
        ' pt.
        cell = New PdfPCell(New Phrase(ris56, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris57, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 8
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        ' The structure row ends here. The masonry-type marks that follow start a new row with
        ' their own 9-column filler.
        table.AddCell(cell)
        'QUADRO 3.14'
        Dim ris58 As String = RBTtipo_mur_1.Checked
        Dim ris59 As String = RBTtipo_mur_2.Checked
        Dim ris60 As String = RBTtipo_mur_3.Checked
        'tipo di muratura
        If RBTtipo_mur_1.Checked = "true" Then
            ' riempivuoti asks for a masonry type only when structure 4 or 5 is chosen, but these
            ' marks print for any choice.
            ris58 = " l"
            ris59 = " "
            ris60 = " "
        ElseIf RBTtipo_mur_2.Checked = "true" Then
            ris58 = " "
            ris59 = "l"
            ris60 = " "
        ElseIf RBTtipo_mur_3.Checked = "true" Then
            ris58 = " "
            ris59 = " "
            ris60 = "  l"
        ElseIf RBTtipo_mur_1.Checked = "false" And RBTtipo_mur_2.Checked = "false" And RBTtipo_mur_3.Checked = "false" Then
            ris58 = " "
            ris59 = " "
            ris60 = " "
        End If
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris58, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris59, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' Fifteen columns follow the third masonry mark, before the cordoli cells.
        cell = New PdfPCell(New Phrase(ris60, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 15
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)
        'QUADRO 3.16'
        Dim ris61 As String = RBTcordoli_sì.Checked
        Dim ris62 As String = RBTcordoli_no.Checked

        If RBTcordoli_sì.Checked = "true" Then
            ' Six leading spaces, about 10 pt at 6 pt size, move this mark into the form's box
            ' within a 3-column cell.
            ris61 = "      l"
            ris62 = " "
        ElseIf RBTcordoli_no.Checked = "true" Then
            ris61 = " "
            ris62 = "    l"
        ElseIf RBTcordoli_sì.Checked = "false" And RBTcordoli_no.Checked = "false" Then
            ris61 = " "
            ris62 = " "
        End If
        cell = New PdfPCell(New Phrase(ris61, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris62, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 16
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)
        'QUADRO 3.16'
        Dim ris63 As String = RBTpilastri_sì.Checked
        Dim ris64 As String = RBTpilastri_no.Checked

        ' The pilastri, pilotis and soprael groups add up to one full row: 9+3+11, then 2+10, then
        ' 2+3, make 40.
        If RBTpilastri_sì.Checked = "true" Then
            ris63 = " l"
            ris64 = " "
        ElseIf RBTpilastri_no.Checked = "true" Then
            ris63 = " "
            ris64 = "l"
        ElseIf RBTpilastri_sì.Checked = "false" And RBTpilastri_no.Checked = "false" Then
            ris63 = " "
            ris64 = " "
        End If
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris63, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        ' Eleven columns, about 136 pt, lead to the pilotis mark.
        cell = New PdfPCell(New Phrase(ris64, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 11
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        'QUADRO 3.17
        Dim ris69 As String = RBTpilotis_sì.Checked
        Dim ris70 As String = RBTpilotis_no.Checked

        If RBTpilotis_sì.Checked = "true" Then
            ris69 = "l"
            ris70 = " "
        ElseIf RBTpilotis_no.Checked = "true" Then
            ris69 = " "
            ris70 = "l"
        ElseIf RBTpilotis_sì.Checked = "false" And RBTpilotis_no.Checked = "false" Then
            ris69 = " "
            ris70 = " "
        End If
        cell = New PdfPCell(New Phrase(ris69, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        ' Pilotis and soprael use 2-column cells, and their marks have no leading spaces.
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris70, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 10
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)
        'QUADRO 3.18
        Dim ris0t As String = RBTsoprael_sì.Checked
        Dim ris1t As String = RBTsoprael_no.Checked

        If RBTsoprael_sì.Checked = "true" Then
            ris0t = "l"
            ris1t = " "
        ElseIf RBTsoprael_no.Checked = "true" Then
            ris0t = " "
            ris1t = "l"
        ElseIf RBTsoprael_sì.Checked = "false" And RBTsoprael_no.Checked = "false" Then
            ris0t = " "
            ris1t = " "
        End If
        cell = New PdfPCell(New Phrase(ris0t, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris1t, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        'QUADRO 3.19

        ris10 = RBTdanno_1.Checked
        ris11 = RBTdanno_2.Checked
        ris12 = RBTdanno_3.Checked
        ris13 = RBTdanno_4.Checked
        ' The damage and maintenance marks share one row: 6+4+5+3+11 and 3+4+4 make 40.
        If RBTdanno_1.Checked = "true" Then
            ' Three leading spaces, about 5 pt at size 6.
            ris10 = "   l"
            ris11 = " "
            ris12 = " "
            ris13 = " "
        ElseIf RBTdanno_2.Checked = "true" Then
            ris10 = " "
            ris11 = "   l"
            ris12 = " "
            ris13 = " "
        ElseIf RBTdanno_3.Checked = "true" Then
            ris10 = " "
            ris11 = " "
            ris12 = " l"
            ris13 = " "
        ElseIf RBTdanno_4.Checked = "true" Then
            ris10 = " "
            ris11 = " "
            ris12 = " "
            ris13 = " l"
        ElseIf RBTdanno_1.Checked = "false" And RBTdanno_2.Checked = "false" And RBTdanno_3.Checked = "false" And RBTdanno_4.Checked = "false" Then
            ris10 = " "
            ris11 = " "
            ris12 = " "
            ris13 = " "
        End If
        ' This filler is only 6 columns because the damage options begin further left on the form
        ' than the other groups.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 6
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris10, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris11, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris12, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris13, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 11
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)
        'QUADRO 3.20
        Dim ris2t As String = RBTstato_man_1.Checked
        Dim ris3t As String = RBTstato_man_2.Checked
        Dim ris4t As String = RBTstato_man_3.Checked

        ' With none of the three checked, the cells stay blank and riempivuoti flags LBLman.
        If RBTstato_man_1.Checked = "true" Then
            ris2t = "l"
            ris3t = " "
            ris4t = " "
        ElseIf RBTstato_man_2.Checked = "true" Then
            ris2t = " "
            ris3t = " l"
            ris4t = " "
        ElseIf RBTstato_man_3.Checked = "true" Then
            ris2t = " "
            ris3t = " "
            ris4t = "  l"
        ElseIf RBTstato_man_1.Checked = "false" And RBTstato_man_2.Checked = "false" And RBTstato_man_3.Checked = "false" Then
            ris2t = " "
            ris3t = " "
            ris4t = " "
        End If
        cell = New PdfPCell(New Phrase(ris2t, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        ' The maintenance marks start in column 30, right after the 29 columns of the damage
        ' cells.
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris3t, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris4t, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.7
        table.AddCell(cell)

        'QUADRO 3.22
        Dim ris5t As String = CKBpubb.Checked
        Dim ris6t As String = CKBpriv.Checked
        ' Checkboxes are independent, so each one is tested on its own and any number of marks can
        ' print.
        If CKBpubb.Checked Then
            ' In ZapfDingbats the digit "3" prints as a check mark, used for square boxes. Round
            ' radio boxes use "l".
            ris5t = "  3"
        Else : ris5t = " "
        End If

        ' With no leading space, the private-ownership check sits at the left of its 22-column
        ' cell, about 50 + 18 × 12.38 + 2 ≈ 275 pt from the page's left edge. The row sums to
        ' 9+9+22 = 40.
        If CKBpriv.Checked Then
            ris6t = "3"
        Else : ris6t = " "
        End If

        ' Check marks use size 8, while radio circles use 6. At 8 pt a leading space is about 2.2
        ' pt wide.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        ' This row is 13 pt high, like the isolation row.
        cell.FixedHeight = 13
        table.AddCell(cell)

        ' Two spaces at size 8 are about 4.4 pt, so the public-ownership check starts near 50 + 9
        ' × 12.38 + 2 + 4.4 ≈ 168 pt.
        cell = New PdfPCell(New Phrase(ris5t, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris6t, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 22
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        'QUADRO 3.23
        Dim ris7t As String = RBTmorf_1.Checked
        Dim ris8t As String = RBTmorf_2.Checked
        Dim ris9t As String = RBTmorf_3.Checked

        ' The morphology marks fill 9+5+10+16 = 40 columns in a 13 pt row. Two spaces put the
        ' first circle about 3.3 pt inside its cell.
        If RBTmorf_1.Checked = "true" Then
            ris7t = "  l"
            ris8t = " "
            ris9t = " "
        ElseIf RBTmorf_2.Checked = "true" Then
            ris7t = " "
            ris8t = "    l"
            ris9t = " "
        ElseIf RBTmorf_3.Checked = "true" Then
            ris7t = " "
            ris8t = " "
            ris9t = "l"
        ElseIf RBTmorf_1.Checked = "false" And RBTmorf_2.Checked = "false" And RBTmorf_3.Checked = "false" Then
            ris7t = " "
            ris8t = " "
            ris9t = " "
        End If
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris7t, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris8t, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 10
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris9t, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 16
        cell.Rowspan = 1
        cell.FixedHeight = 13
        table.AddCell(cell)

        'QUADRO 3.25
        Dim ris4Bt As String = CKBubi_1.Checked
        Dim ris2Bt As String = CKBubi_2.Checked

        ' The two location checks are indented about 4.4 and 6.7 pt at size 8, in cells 16 and 15
        ' columns wide. The row sums to 9+16+15 = 40 and is 12.8 pt high.
        If CKBubi_1.Checked Then
            ris4Bt = "  3"
        Else : ris4Bt = " "
        End If

        If CKBubi_2.Checked Then
            ris2Bt = "   3"
        Else : ris2Bt = " "
        End If

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 12.8
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris4Bt, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 16
        cell.Rowspan = 1
        cell.FixedHeight = 12.8
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris2Bt, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 15
        cell.Rowspan = 1
        cell.FixedHeight = 12.8
        table.AddCell(cell)

        'QUADRO 3.27
        Dim ris3Bt As String = RBTzona_1.Checked
        Dim ris1Bt As String = RBTzona_2.Checked
        Dim ris0Bt As String = RBTzona_3.Checked


        ' The zone marks sit 4, 8 and 12 columns apart, following the uneven spacing of the form's
        ' boxes. Five leading spaces move the first two about 8 pt right.
        If RBTzona_1.Checked = "true" Then
            ris3Bt = "     l"
            ris1Bt = " "
            ris0Bt = " "
        ElseIf RBTzona_2.Checked = "true" Then
            ris3Bt = " "
            ris1Bt = "     l"
            ris0Bt = " "
        ElseIf RBTzona_3.Checked = "true" Then
            ris3Bt = " "
            ris1Bt = " "
            ' Only the third zone makes riempivuoti require an instability check below.
            ris0Bt = "   l"
        ElseIf RBTzona_1.Checked = "false" And RBTzona_2.Checked = "false" And RBTzona_3.Checked = "false" Then
            ris3Bt = " "
            ris1Bt = " "
            ris0Bt = " "
        End If
        ' The zone row sums to 16+4+8+12 = 40 and is 12.6 pt high. The first zone cell starts
        ' about 50 + 16 × 12.38 + 2 ≈ 250 pt from the left edge, and its five spaces add 8.3 pt.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 16
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris3Bt, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris1Bt, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 8
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris0Bt, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 12
        cell.Rowspan = 1
        ' The third zone cell's 12 columns close the row.
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        'QUADRO 3.28
        Dim ris7Bt As String = CKBinst_1.Checked
        Dim ris6Bt As String = CKBinst_2.Checked
        Dim ris8Bt As String = CKBinst_3.Checked
        Dim ris9Bt As String = CKBinst_4.Checked
        Dim ris0B As String = CKBinst_5.Checked

        ' Each of the five checks carries its own offset of one or two spaces to centre it in
        ' boxes of different widths.
        If CKBinst_1.Checked Then
            ris7Bt = " 3"
        Else : ris7Bt = " "
        End If

        If CKBinst_2.Checked Then
            ris6Bt = " 3"
        Else : ris6Bt = " "
        End If

        If CKBinst_3.Checked Then
            ris8Bt = "  3"
        Else : ris8Bt = " "
        End If

        If CKBinst_4.Checked Then
            ris9Bt = "  3"
        Else : ris9Bt = " "
        End If

        If CKBinst_5.Checked Then
            ris0B = " 3"
        Else : ris0B = " "
        End If

        ' The row sums to 10+4+5+8+8+5 = 40. The five checks follow the CKBinst order that valori
        ' stores as inst_fran through inst_cav.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 10
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris7Bt, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris6Bt, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris8Bt, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 8
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris9Bt, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 8
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris0B, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)
        'QUADRO 3.29

        Dim ris2B As String = CKBlocal_1.Checked
        Dim ris1B As String = CKBlocal_2.Checked
        Dim ris0BB As String = CKBlocal_3.Checked

        ' valori stores CKBlocal_1 to CKBlocal_3 as frana_ar, frana_mon and frana_val. Here they
        ' print in a row of 14+13+8+5 = 40.
        If CKBlocal_1.Checked Then
            ris2B = " 3"
        Else : ris2B = " "
        End If

        If CKBlocal_2.Checked Then
            ris1B = "  3"
        Else : ris1B = " "
        End If

        If CKBlocal_3.Checked Then
            ris0BB = " 3"
        Else : ris0BB = " "
        End If

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 14
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris2B, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 13
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris1B, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 8
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris0BB, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        'QUADRO 3.30
        Dim ris6B As String = RBTr_1.Checked
        Dim ris7B As String = RBTr_2.Checked
        Dim ris8B As String = RBTr_3.Checked
        Dim ris9B As String = RBTr_4.Checked


        ' Four exclusive options. Only the second and fourth need leading spaces to reach their
        ' boxes.
        If RBTr_1.Checked = "true" Then
            ris6B = "l"
            ris7B = " "
            ris8B = " "
            ris9B = " "
        ElseIf RBTr_2.Checked = "true" Then
            ris6B = " "
            ris7B = "    l"
            ris8B = " "
            ris9B = " "
        ElseIf RBTr_3.Checked = "true" Then
            ris6B = " "
            ris7B = " "
            ris8B = "l"
            ris9B = " "
        ElseIf RBTr_4.Checked = "true" Then
            ris6B = " "
            ris7B = " "
            ris8B = " "
            ris9B = "  l"
        ElseIf RBTr_1.Checked = "false" And RBTr_2.Checked = "false" And RBTr_3.Checked = "false" And RBTr_4.Checked = "false" Then
            ris6B = " "
            ris7B = " "
            ris8B = " "
            ris9B = " "
        End If
        ' The RBTr marks begin after a 13-column blank and take 3+4+3+12 columns. The alluvio
        ' pair's 2+3 columns finish the row at 40.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 13
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris6B, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris7B, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris8B, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris9B, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 12
        cell.Rowspan = 1
        ' This cell is 12 pt high in a row of 12.6 pt cells, so the row keeps the 12.6 pt height
        ' of its other cells.
        cell.FixedHeight = 12
        table.AddCell(cell)

        'QUADRO 3.30
        Dim ris0A As String = RBTalluvio_sì.Checked
        Dim ris1A As String = RBTalluvio_no.Checked


        ' Alluvio 'no' has two leading spaces, about 3.3 pt, in a 3-column cell.
        If RBTalluvio_sì.Checked = "true" Then
            ris0A = "l"
            ris1A = " "
        ElseIf RBTalluvio_no.Checked = "true" Then
            ris0A = " "
            ris1A = "  l"
        ElseIf RBTalluvio_sì.Checked = "false" And RBTalluvio_no.Checked = "false" Then
            ris0A = " "
            ris1A = " "
        End If
        cell = New PdfPCell(New Phrase(ris0A, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris1A, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 12.6
        table.AddCell(cell)

        ' This blank full-width row of 19 pt skips the form's heading before the use section.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 40
        cell.Rowspan = 1
        ' The filled rows after this gap are 15 to 16.5 pt high, against 12.6 to 13 pt above.
        cell.FixedHeight = 19
        table.AddCell(cell)

        ' The row sums to 13+27 = 40, so the destination text starts about 50 + 13 × 12.38 + 2 ≈
        ' 213 pt from the left edge.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 13
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        ' The selected destination is printed as text, not as a mark, across the right 27 columns.
        cell = New PdfPCell(New Phrase(CMBdestin.Text, FontFactory.GetFont("Helvetica", 8)))
        ' CMBdestin holds a code from the Decodifiche02 list loaded when the form opens, or
        ' whatever text the box holds, and it prints as it stands.
        cell.Border = 0
        cell.Colspan = 27
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        'QUADRO 3.32
        Dim ris1D As String = CKBuso_a.Checked
        Dim ris2D As String = CKBuso_b.Checked
        Dim ris3D As String = CKBuso_c.Checked
        Dim ris4D As String = CKBuso_d.Checked
        Dim ris5D As String = CKBuso_e.Checked
        Dim ris6D As String = CKBuso_f.Checked
        Dim ris7D As String = CKBuso_g.Checked

        ' Every use checkbox takes the same four-space offset, about 8.9 pt at 8 pt size, because
        ' its boxes share one layout.
        If CKBuso_a.Checked Then
            ris1D = "    3"
        Else : ris1D = " "
        End If

        If CKBuso_b.Checked Then
            ris2D = "    3"
        Else : ris2D = " "
        End If

        If CKBuso_c.Checked Then
            ris3D = "    3"
        Else : ris3D = " "
        End If
        If CKBuso_d.Checked Then
            ris4D = "    3"
        Else : ris4D = " "
        End If
        If CKBuso_e.Checked Then
            ris5D = "    3"
        Else : ris5D = " "
        End If
        If CKBuso_f.Checked Then
            ris6D = "    3"
        Else : ris6D = " "
        End If
        If CKBuso_g.Checked Then
            ris7D = "    3"
        Else : ris7D = " "
        End If

        ' The use table is filled row by row, not in letter order. The first row holds a, d and g,
        ' the second b and e, and the third c and f. Each check is followed by the number typed
        ' for that item in a 2-column, right-aligned cell.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        ' The first use row sums to 9+7+2+2+7+2+2+7+2 = 40.
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        ' The item-a check starts in column 10, about 163 pt from the left, plus 8.9 pt of spaces.
        cell = New PdfPCell(New Phrase(ris1D, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        ' Each count is fixed to its check by position: h with a, k with d, n with g, i with b, l
        ' with e, j with c and m with f. valori stores the same pairs as uso_x and uso_x_1.
        cell = New PdfPCell(New Phrase(TXBuso_h.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 16
        ' As in valori, a box left blank before a save holds "0" and prints as 0.
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        ' Each 2-column blank separates one count from the next check.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris4D, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBuso_k.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 16
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris7D, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBuso_n.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 16
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        ' The second use row sums to 9+7+2+2+7+2+11 = 40.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris2D, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBuso_i.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 16
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris5D, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBuso_l.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 16
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        ' This 11-column filler ends the second use row, which has only two pairs.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 11
        cell.Rowspan = 1
        cell.FixedHeight = 16
        table.AddCell(cell)

        ' The third use row is 15 pt rather than 16, following the spacing of the form's lines.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        ' The third use row has the same spans as the second.
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris3D, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBuso_j.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 15
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris6D, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 7
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(TXBuso_m.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 15
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 11
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)
        'QUADRO 3.33
        Dim ris3A As String = CKBepoca_1.Checked
        Dim ris4A As String = CKBepoca_2.Checked
        Dim ris5A As String = CKBepoca_3.Checked
        Dim ris6A As String = CKBepoca_4.Checked
        Dim ris7A As String = CKBepoca_5.Checked
        Dim ris8A As String = CKBepoca_6.Checked
        Dim ris9A As String = CKBepoca_7.Checked
        Dim ris0e As String = CKBepoca_8.Checked

        ' The eight period checks are independent. Their offsets range from one to seven spaces,
        ' about 2–16 pt, so each lands in its own box within cells of 3 to 5 columns.
        If CKBepoca_1.Checked Then
            ris3A = " 3"
        Else : ris3A = " "
        End If
        If CKBepoca_2.Checked Then
            ris4A = "   3"
        Else : ris4A = " "
        End If
        If CKBepoca_3.Checked Then
            ris5A = "     3"
        Else : ris5A = " "
        End If
        If CKBepoca_4.Checked Then
            ' Seven spaces make about 15.6 pt, the largest offset in this row, inside a 3-column
            ' cell of about 37 pt less 4 pt of padding.
            ris6A = "       3"
        Else : ris6A = " "
        End If
        If CKBepoca_5.Checked Then
            ris7A = "   3"
        Else : ris7A = " "
        End If
        If CKBepoca_6.Checked Then
            ris8A = "     3"
        Else : ris8A = " "
        End If
        If CKBepoca_7.Checked Then
            ris9A = " 3"
        Else : ris9A = " "
        End If
        If CKBepoca_8.Checked Then
            ris0e = "   3"
        Else : ris0e = " "
        End If

        ' The period row sums to 12+3+3+3+4+3+4+3+5 = 40 in 16.5 pt. It is the tallest filled row
        ' after the 19 pt gap.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 12
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris3A, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris4A, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris5A, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris6A, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris7A, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris8A, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris9A, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        ' The eighth period mark has a 5-column cell, which completes the row.
        cell = New PdfPCell(New Phrase(ris0e, FontFactory.GetFont("ZapfDingbats", 8)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.FixedHeight = 16.5
        table.AddCell(cell)

        'QUADRO 3.34
        Dim ris1u As String = RBTutilizz_1.Checked
        Dim ris2u As String = RBTutilizz_2.Checked
        Dim ris3u As String = RBTutilizz_3.Checked
        Dim ris4u As String = RBTutilizz_4.Checked
        Dim ris5u As String = RBTutilizz_5.Checked
        Dim ris6u As String = RBTutilizz_6.Checked
        Dim ris7u As String = RBTutilizz_7.Checked


        ' Seven exclusive usage options. The offsets of one to three spaces line each mark up with
        ' boxes of different spacing.
        If RBTutilizz_1.Checked = "true" Then
            ris1u = "l"
            ris2u = " "
            ris3u = " "
            ris4u = " "
            ris5u = " "
            ris6u = " "
            ris7u = " "
        ElseIf RBTutilizz_2.Checked = "true" Then
            ris1u = " "
            ris2u = "   l"
            ris3u = " "
            ris4u = " "
            ris5u = " "
            ris6u = " "
            ris7u = " "
        ElseIf RBTutilizz_3.Checked = "true" Then
            ris1u = " "
            ris2u = " "
            ris3u = "  l"
            ris4u = " "
            ris5u = " "
            ris6u = " "
            ris7u = " "
        ElseIf RBTutilizz_4.Checked = "true" Then
            ris1u = " "
            ris2u = " "
            ris3u = " "
            ris4u = "l"
            ris5u = " "
            ris6u = " "
            ris7u = " "
        ElseIf RBTutilizz_5.Checked = "true" Then
            ris1u = " "
            ris2u = " "
            ris3u = " "
            ris4u = " "
            ris5u = "   l"
            ris6u = " "
            ris7u = " "
        ElseIf RBTutilizz_6.Checked = "true" Then
            ris1u = " "
            ris2u = " "
            ris3u = " "
            ris4u = " "
            ris5u = " "
            ris6u = "l"
            ris7u = " "
        ElseIf RBTutilizz_7.Checked = "true" Then
            ris1u = " "
            ris2u = " "
            ris3u = " "
            ris4u = " "
            ris5u = " "
            ris6u = " "
            ris7u = "   l"
        ElseIf RBTutilizz_1.Checked = "false" And RBTutilizz_2.Checked = "false" And RBTutilizz_3.Checked = "false" And RBTutilizz_4.Checked = "false" And RBTutilizz_5.Checked = "false" And RBTutilizz_6.Checked = "false" And RBTutilizz_7.Checked = "false" Then
            ris1u = " "
            ris2u = " "
            ris3u = " "
            ris4u = " "
            ris5u = " "
            ris6u = " "
            ris7u = " "
        End If
        ' The usage row sums to 9+2+3+3+4+5+3+11 = 40, and the first mark starts in column 10,
        ' like most groups above.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 9
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris1u, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 2
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris2u, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris3u, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris4u, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 4
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris5u, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 5
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris6u, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 3
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        cell = New PdfPCell(New Phrase(ris7u, FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 11
        cell.Rowspan = 1
        ' Eleven columns after the seventh usage mark close the row.
        cell.FixedHeight = 15
        table.AddCell(cell)

        'QUADRO 3.37

        cell = New PdfPCell(New Phrase(TXBoccup.Text, FontFactory.GetFont("Helvetica", 8)))
        cell.Border = 0
        cell.Colspan = 14
        cell.Rowspan = 1
        cell.FixedHeight = 15
        cell.HorizontalAlignment = 2
        table.AddCell(cell)

        ' This filler completes the last row. PdfPTable does not render a row whose spans fall
        ' short of the column count, so without it the occupancy value above would be left out of
        ' the page.
        cell = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        cell.Border = 0
        cell.Colspan = 26
        cell.Rowspan = 1
        cell.FixedHeight = 15
        table.AddCell(cell)

        ' The table is added after the background image, so it is drawn over the form. Because the
        ' image does not take up space in the layout, the table starts at the top of the same
        ' page.
        doc.Add(table)

        ' Close writes the rest of the PDF and ends the output, and the file cannot be opened as a
        ' PDF before this runs. No content can be added after Close.
        doc.Close()
        ' The writer leaves the file stream open; it is closed here.
        flusso.Close()

    End Sub

End Class
