' Renders the ES form as a one-page A4 PDF. A scanned image of the blank form goes beneath the
' content, and a borderless 40-column table is laid over it so each value lands in the matching
' printed box. STAMPAPDF reads the form's text boxes, combo boxes, radio buttons and check boxes
' directly, in the order their boxes appear on the sheet. Cells fill the table left to right and
' wrap to a new row once 40 columns are used, so the sequence of AddCell calls, their colspans and
' their fixed heights together act as page coordinates. Radio choices print as ZapfDingbats filled
' circles and check boxes as check marks, nudged inside their cells with leading spaces. The PDF
' is written under the application's startup folder, named from TXBid_es, and its path is kept in
' sfilestr.
Imports System.Data.OleDb
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.IO

Partial Public Class scheda_ES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as a single pass with no return value. It opens the output file, places the background
    ''' scan, fills the table from the form's controls in page order, and closes the document.
    ''' Failures surface only as exceptions, none of them caught here. Examples are a missing
    ''' background JPEG, a missing output folder, or TXBid_es and DTPdata texts too short for the
    ''' Substring calls below.
    ''' </summary>
    Private Sub STAMPAPDF()

        ' rbt_n1 to rbt_n3 are shared by the maintenance-state group and the morphology group.
        ' Each group assigns all three before adding its cells, so the second group never prints
        ' the first group's marks.
        Dim rbt_n1, rbt_n2, rbt_n3, rbt_n4, rbt_n5, rbt_n6, rbt_n7 As String

        ' Zero margins on all four sides put the layout origin at the paper edge. The image and
        ' every table position below are therefore measured from the edge of the A4 sheet, and
        ' changing these values would shift every printed value against the background scan.
        Dim doc = New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 0, 0, 0, 0)

        Dim percorso1 As String
        Dim percorso2 As String

        Dim Cella As PdfPCell

        ' c1 to c9 are scratch strings reused group after group. Each group assigns every variable
        ' it prints before building its cells, so a value left over from an earlier group cannot
        ' reach the page. A new group must follow the same rule, or a previous group's mark would
        ' reappear in its boxes.
        Dim c1, c2, c3, c4, c5, c6, c7, c8, c9, c10 As String

        ' Application.StartupPath has no trailing separator, hence the appended backslash. The
        ' image paths and the output path are all built from it, so files are read and written
        ' relative to the executable's folder, not the current directory.
        percorso1 = Application.StartupPath & "\"

        ' The folder name uses the first six characters of TXBid_es. An id such as 123456789 is
        ' written to stampe\CLE_123456\archivio_ES\ES_123456789.pdf under the startup folder. An
        ' id shorter than six characters makes Substring throw before any file is created.
        sfilestr = percorso1 & "stampe\CLE_" & TXBid_es.Text.Substring(0, 6) & "\archivio_ES\ES_" & TXBid_es.Text & ".pdf"

        ' The background scan must sit next to the executable. Its pixel size, together with
        ' ScalePercent below, decides where the printed boxes fall on the page, and therefore
        ' whether the table cells line up with them.
        percorso2 = percorso1 + "schedaES_1.jpg"
        Dim percorso3 As String
        percorso3 = percorso1 + "schedaES_2.jpg"

        ' FileMode.Create truncates an existing file of the same name, so printing the same record
        ' again replaces the earlier PDF. The CLE_ and archivio_ES folders must already exist,
        ' because FileStream does not create directories and throws DirectoryNotFoundException
        ' instead.
        Dim flusso As New FileStream(sfilestr, FileMode.Create)
        ' GetInstance binds a PdfWriter to doc and to the stream. The writer is not kept in a
        ' variable because all later work goes through doc, which passes content to the writer as
        ' the page is completed and on Close.
        PdfWriter.GetInstance(doc, flusso)

        ' Open must come before the first Add. iTextSharp only accepts metadata on a document that
        ' is not yet open, so moving the image or table above this call would fail.
        doc.Open()

        Dim logo As Global.iTextSharp.text.Image
        logo = Global.iTextSharp.text.Image.GetInstance(percorso2)
        ' For a JPEG, ScalePercent treats each pixel as one point. For example, a scan 2480 pixels
        ' wide would come out at about 595 points, the A4 width. A background saved at a different
        ' pixel size would no longer match the 40-column grid laid over it.
        logo.ScalePercent(24)
        ' SetDpi only records a resolution in the image object. It runs after ScalePercent and
        ' does not change the size just set.
        logo.SetDpi(300, 300)
        ' 8 is the value of Image.UNDERLYING. The picture is drawn beneath later content and,
        ' unlike a normal image, does not move the insertion point down. The table therefore
        ' starts again at the top of the page, and its first spacer row is what clears the heading
        ' of the scan.
        logo.Alignment = 8
        ' Added before the table so it ends up underneath it. The table added at the end of the
        ' method is drawn on top of this image.
        doc.Add(logo)

        Dim Table As PdfPTable
        ' No relative widths are given, so the 40 columns are equal. Every Colspan below counts in
        ' these units, and iTextSharp starts a new row once the 40 columns of the current row are
        ' filled.
        Table = New PdfPTable(40)
        ' With zero page margins the table is 83.2 percent of the 595-point A4 width, about 495
        ' points, and centred by default. Each column is therefore about 12.4 points: a 13-column
        ' indent is roughly 161 points, a 25-column cell roughly 310.
        Table.WidthPercentage = 83.2
        '*********************************************************************************
        '**  2b    3b   4b   5b   6b    7b    8b   9b    10b   11b  12b  13b  14b  15b
        '*********************************************************************************
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        ' Border 0 is set on every cell, so only the lines of the scanned form are visible. The
        ' table exists purely to position text over the image.
        Cella.Border = 0
        Cella.Colspan = 40
        Cella.Rowspan = 1
        ' A single full-width blank 129 points tall pushes every following row below the heading
        ' of the scan. Changing this one height moves the whole filled-in form up or down against
        ' the background.
        Cella.FixedHeight = 129
        Table.AddCell(Cella)

        'DATA SCHEDA
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        ' Date row: a 13-column indent, then day, month and year in 3, 3 and 9 columns, then a
        ' 12-column blank. That is 40 columns, all 14.5 points tall.
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        ' Day, month and year are sliced from DTPdata.Text by position: characters 0-1, 3-4 and
        ' 6-9. This matches a text shaped like dd/mm/yyyy with one-character separators, so the
        ' output depends on the picker's display format. A text shorter than ten characters makes
        ' Substring throw.
        Cella = New PdfPCell(New Phrase(DTPdata.Text.Substring(0, 2), FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 14.5
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(DTPdata.Text.Substring(3, 2), FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 14.5
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(DTPdata.Text.Substring(6, 4), FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 14.5
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Table.AddCell(Cella)

        'CODICI:  N.SCHEDA

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        ' This blank completes the date row (13 + 3 + 3 + 9 + 12 = 40), so the next cell opens a
        ' fresh row.
        Cella.Border = 0
        Cella.Colspan = 12
        Cella.Rowspan = 1
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        ' The code rows are 14 points high. Each one pairs a 13-column indent with a left-aligned
        ' 16-column name cell of about 198 points. A long region, province or municipality name
        ' wraps inside that width, and lines beyond the fixed height are not drawn rather than
        ' enlarging the row.
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        'CODICI REGIONE-PROVINCIA-COMUNE-ID STATISTICO

        Cella = New PdfPCell(New Phrase(CMBregione.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        ' Codes are right-aligned, so whatever their length they end at the right edge of their
        ' 3-column cell, about 37 points wide, against the printed code boxes.
        Cella = New PdfPCell(New Phrase(TXBistat1.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(CMBprovincia.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBistat2.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        'CODICI
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(CMBcomune.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBistat3.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)
        '**********************************************************************************
        '************* CODICI
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase(""))
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(CMBlocalità.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        ' TXBistat4 spans 5 columns instead of the 3 used for the codes above. Its right-aligned
        ' text therefore ends about two columns, roughly 25 points, further right, and the
        ' following blank is 7 columns rather than 9.
        Cella = New PdfPCell(New Phrase(TXBistat4.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        ' TXBsezione is right-aligned across 33 columns with no indent before it, so its text ends
        ' about 408 points from the table's left edge. The 7-column blank that follows completes
        ' the row.
        Cella = New PdfPCell(New Phrase(TXBsezione.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 33
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        ' The aggregate id is printed in two right-aligned cells, 25 and 3 columns wide. The first
        ' part ends at column 25 and the second at column 28, each against its own printed box.
        Cella = New PdfPCell(New Phrase(TXBid_aggreg.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 25
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBid_aggreg_2.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)


        '*********************************************************************************
        '**  17      18b  19b  20b  21b  22b  23b  24b  25b  26b   27b
        '*********************************************************************************


        '*********************************************************************************
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 12
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        ' From here each id gets a 25-column right-aligned cell and a 15-column blank, one id per
        ' row. Every value therefore ends at column 25, aligned with the first aggregate-id cell
        ' above.
        Cella = New PdfPCell(New Phrase(TXBid_unità.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 25
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 15
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBid_area.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 25
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 15
        Cella.Rowspan = 1
        Cella.FixedHeight = 14
        Table.AddCell(Cella)

        ' The four infra ids fill two 14.5-point rows. a and b share the first, c and d the
        ' second, each pair taking 25 + 15 columns. b and d are right-aligned in the last 15
        ' columns, so they end at the table's right edge.
        Cella = New PdfPCell(New Phrase(TXBid_infra_a.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 25
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBid_infra_b.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 15
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBid_infra_c.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 25
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBid_infra_d.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 15
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        ' The street name (18 columns, left-aligned) and the house number (9 columns,
        ' right-aligned) follow a 13-column indent: 13 + 18 + 9 = 40, one row.
        Cella = New PdfPCell(New Phrase(TXBindirizzo.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 18
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBcivico.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        ' Only the house-number cell is centred vertically. The street cell beside it keeps the
        ' default top alignment, so the two texts can sit at slightly different heights within the
        ' 14.5-point row.
        Cella.VerticalAlignment = Element.ALIGN_MIDDLE
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        ' The denomination gets the 27 columns after the usual 13-column indent, about 334 points.
        ' Longer text wraps and is cut at the row's fixed height.
        Cella = New PdfPCell(New Phrase(TXBden.Text, FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 27
        Cella.Rowspan = 1
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Cella.FixedHeight = 14.5
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 40
        Cella.Rowspan = 1
        ' A full-width 17.5-point blank separates the address block from the option boxes below.
        ' Its height tunes where the first row of marks falls on the scan.
        Cella.FixedHeight = 17.5
        Table.AddCell(Cella)

        '*********************************************************************************
        '************ CONFIGURAZIONE  OPERATORI
        '*********************************************************************************
        '**  35     36b  37b  38b  39b  40b  41b  42b  43b  44b   45b  46b  47b  48b   49b   50b
        '*********************************************************************************

        'isolato singolo / complesso edilizio

        c1 = RBTisolato_sì.Checked
        ' Checked = "true" compares a Boolean with a string literal. This only compiles with
        ' Option Strict off, and VB then converts "true" to a Boolean, so the test behaves like
        ' Checked = True. The two assignments above store the text True or False, but every
        ' combination of the two buttons reaches one branch, so the cells always receive a mark or
        ' a blank.
        c2 = RBTisolato_no.Checked
        If RBTisolato_sì.Checked = "true" Then
            ' In the ZapfDingbats font the letter l prints as a filled circle, marking the chosen
            ' option, while a single space leaves the box empty. The leading space in " l" moves
            ' that mark one space width to the right inside its left-aligned cell.
            c1 = "l" : c2 = " "
        ElseIf RBTisolato_no.Checked = "true" Then
            c1 = " " : c2 = " l"
        ElseIf RBTisolato_sì.Checked = "false" And RBTisolato_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If

        ' This row holds two groups: the isolated-building pair (12 + 2 + 7 = 21 columns) and the
        ' three position boxes (4 + 5 + 10 = 19), 40 in total. The font given to an empty Phrase
        ' has no visible effect; blank cells only reserve columns.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 12
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)


        'posizione

        c1 = RBTposizio_1.Checked
        c2 = RBTposizio_2.Checked
        c3 = RBTposizio_3.Checked

        ' The three position options are tested in list order, so if more than one reported
        ' Checked only the first would be marked. c3's single leading space sets its mark slightly
        ' to the right within its 10-column cell.
        If RBTposizio_1.Checked = "true" Then
            c1 = "l" : c2 = " " : c3 = " "
        ElseIf RBTposizio_2.Checked = "true" Then
            c1 = " " : c2 = "l" : c3 = " "
        ElseIf RBTposizio_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " l"
        ElseIf RBTposizio_1.Checked = "false" And RBTposizio_2.Checked = "false" And RBTposizio_3.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " "
        End If

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 10
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)


        'affacciato su un fronte

        c1 = RBTfronte_sì.Checked
        c2 = RBTfronte_no.Checked

        If RBTfronte_sì.Checked = "true" Then
            ' Leading spaces set each mark's horizontal offset. At 6 points a ZapfDingbats space
            ' is about 1.7 points wide, so "   l" starts roughly 5 points and "    l" roughly 6.7
            ' points past the cell's left padding. Changing the font size scales every such
            ' offset.
            c1 = "   l" : c2 = " "
        ElseIf RBTfronte_no.Checked = "true" Then
            c1 = " " : c2 = "    l"
        ElseIf RBTfronte_sì.Checked = "false" And RBTfronte_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If

        ' A 30-column blank opens this row, putting the two front marks in columns 31-32 and 33-40
        ' at the right end (30 + 2 + 8 = 40). From here most rows are 12.7 points tall.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 30
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)


        'spec.destinata

        c1 = RBTspec_sì.Checked
        c2 = RBTspec_no.Checked

        If RBTspec_sì.Checked = "true" Then
            c1 = "l" : c2 = " "
        ElseIf RBTspec_no.Checked = "true" Then
            c1 = " " : c2 = " l"
        ElseIf RBTspec_sì.Checked = "false" And RBTspec_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If

        ' The two specifically-designed boxes and the four specialisation boxes share one row: 12
        ' + 2 + 7 columns, then 3 + 4 + 8 + 4, 40 in all.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 12
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        'Spec
        c1 = RBTspecialis_1.Checked
        c2 = RBTspecialis_2.Checked
        c3 = RBTspecialis_3.Checked
        c4 = RBTspecialis_4.Checked

        If RBTspecialis_1.Checked = "true" Then
            c1 = "l" : c2 = " " : c3 = " " : c4 = " "
        ElseIf RBTspecialis_2.Checked = "true" Then
            ' c2's four leading spaces shift its mark about 6.7 points into its 4-column cell. The
            ' other marks in this group have one or no leading space.
            c1 = " " : c2 = "    l" : c3 = " " : c4 = " "
        ElseIf RBTspecialis_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = "l" : c4 = " "
        ElseIf RBTspecialis_4.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " l"
        ElseIf RBTspecialis_1.Checked = "false" And RBTspecialis_2.Checked = "false" And RBTspecialis_3.Checked = "false" And RBTspecialis_4.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " "
        End If

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c4, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        'piani
        '***********************************************************
        Cella = New PdfPCell(New Phrase(TXBn_piani.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 14
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 9)))
        Cella.Border = 0
        Cella.Colspan = 14
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        'piani in elevaz
        c1 = RBTpiani_in_1.Checked
        c2 = RBTpiani_in_2.Checked
        c3 = RBTpiani_in_3.Checked
        c4 = RBTpiani_in_4.Checked

        ' Every mark in this group is a bare l, so each sits at the left padding of its 2-column
        ' cell, about 25 points wide. The last option's wider 6-column cell only finishes the row.
        If RBTpiani_in_1.Checked = "true" Then
            c1 = "l" : c2 = " " : c3 = " " : c4 = " "
        ElseIf RBTpiani_in_2.Checked = "true" Then
            c1 = " " : c2 = "l" : c3 = " " : c4 = " "
        ElseIf RBTpiani_in_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = "l" : c4 = " "
        ElseIf RBTpiani_in_4.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = "l"
        ElseIf RBTpiani_in_1.Checked = "false" And RBTpiani_in_2.Checked = "false" And RBTpiani_in_3.Checked = "false" And RBTpiani_in_4.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " "
        End If

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c4, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 6
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        ''  MODIFICATO 07/12/2016  *******************

        'piani o piastre interrati

        c1 = RBTalt_piano_1.Checked
        c2 = RBTalt_piano_2.Checked
        c3 = RBTalt_piano_3.Checked
        c4 = RBTalt_piano_4.Checked

        If RBTalt_piano_1.Checked = "true" Then
            c1 = " l" : c2 = " " : c3 = " " : c4 = " "
        ElseIf RBTalt_piano_2.Checked = "true" Then
            c1 = " " : c2 = "l" : c3 = " " : c4 = " "
        ElseIf RBTalt_piano_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = "     l" : c4 = " "
        ElseIf RBTalt_piano_4.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " l"
        ElseIf RBTalt_piano_1.Checked = "false" And RBTalt_piano_2.Checked = "false" And RBTalt_piano_3.Checked = "false" And RBTalt_piano_4.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " "
        End If


        ' The underground-floor cells use 36 columns (9 + 3 + 3 + 4 + 17). The row is completed by
        ' the total-height value and a blank of 2 columns each, added after the banner comment, so
        ' both appear on the same line.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c4, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 17
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        ''  FINE DELLA MODIFICA 07/12/2016

        'alt.Tot.

        Cella = New PdfPCell(New Phrase(TXBaltezza_tot.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        '****************************************************************
        '****************** superficie
        '****************************************************************
        c1 = RBTvolume_sì.Checked
        c2 = RBTvolume_no.Checked

        ' Standard two-button pattern. Here the yes mark gets one leading space and the no mark
        ' none, so each lines up with its own printed box.
        If RBTvolume_sì.Checked = "true" Then
            c1 = " l" : c2 = " "
        ElseIf RBTvolume_no.Checked = "true" Then
            c1 = " " : c2 = "l"
        ElseIf RBTvolume_sì.Checked = "false" And RBTvolume_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 24
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        ' The surface value is right-aligned in 8-point Helvetica like the other numeric fields,
        ' so its text ends at the right edge of its cell whatever its length.
        Cella = New PdfPCell(New Phrase(TXBsuperf.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 24
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        'STRUTTURA PORTANTE

        c1 = RBTstrutt_1.Checked '' sconosciuto
        c2 = RBTstrutt_2.Checked
        c3 = RBTstrutt_3.Checked
        c4 = RBTstrutt_4.Checked
        c5 = RBTstrutt_5.Checked
        c6 = RBTstrutt_6.Checked
        c7 = RBTstrutt_7.Checked

        ' The seven structure options map one to one onto c1-c7 and are tested in list order. If
        ' none is checked, the final branch blanks all seven, so every structure cell receives
        ' either a mark or a space.
        If RBTstrutt_1.Checked = "true" Then '' sconosciuto
            c1 = " l" : c2 = " " : c3 = " " : c4 = " " : c5 = " " : c6 = " " : c7 = " "
        ElseIf RBTstrutt_2.Checked = "true" Then
            c1 = " " : c2 = "l" : c3 = " " : c4 = " " : c5 = " " : c6 = " " : c7 = " "
        ElseIf RBTstrutt_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = "  l" : c4 = " " : c5 = " " : c6 = " " : c7 = " "
        ElseIf RBTstrutt_4.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = "     l" : c5 = " " : c6 = " " : c7 = " "
        ElseIf RBTstrutt_5.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " " : c5 = "    l" : c6 = " " : c7 = " "
        ElseIf RBTstrutt_6.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " " : c5 = " " : c6 = "      l" : c7 = " "
        ElseIf RBTstrutt_7.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " " : c5 = " " : c6 = " " : c7 = "    l"
        ElseIf RBTstrutt_1.Checked = "false" And RBTstrutt_2.Checked = "false" And RBTstrutt_3.Checked = "false" And RBTstrutt_4.Checked = "false" And RBTstrutt_5.Checked = "false" And RBTstrutt_6.Checked = "false" And RBTstrutt_7.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " " : c5 = " " : c6 = " " : c7 = " "
        End If

        ' The structure marks sit in cells 3 to 8 columns wide, about 37 to 99 points. The leading
        ' spaces set above fine-tune each mark within that width.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c4, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c5, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c6, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c7, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        'TIPO MURATURA
        c1 = RBTtipo_mur_1.Checked
        c2 = RBTtipo_mur_2.Checked
        c3 = RBTtipo_mur_3.Checked

        ' Three masonry types, same pattern as above. c3's two leading spaces move its mark about
        ' 3.3 points into its wide 15-column cell.
        If RBTtipo_mur_1.Checked = "true" Then
            c1 = " l" : c2 = " " : c3 = " "
        ElseIf RBTtipo_mur_2.Checked = "true" Then
            c1 = " " : c2 = "l" : c3 = " "
        ElseIf RBTtipo_mur_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = "  l"
        ElseIf RBTtipo_mur_1.Checked = "false" And RBTtipo_mur_2.Checked = "false" And RBTtipo_mur_3.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " "
        End If

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 15
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)


        'Cordoli
        c1 = RBTcordoli_sì.Checked
        c2 = RBTcordoli_no.Checked
        If RBTcordoli_sì.Checked = "true" Then
            ' Six leading spaces move the yes mark about 10 points into its 3-column cell, which
            ' is itself only about 37 points wide.
            c1 = "      l" : c2 = " "
        ElseIf RBTcordoli_no.Checked = "true" Then
            c1 = " " : c2 = "    l"
        ElseIf RBTcordoli_sì.Checked = "false" And RBTcordoli_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        'pilastri
        c1 = RBTpilastri_sì.Checked
        c2 = RBTpilastri_no.Checked

        If RBTpilastri_sì.Checked = "true" Then
            c1 = " l" : c2 = " "
        ElseIf RBTpilastri_no.Checked = "true" Then
            c1 = " " : c2 = "l"
        ElseIf RBTpilastri_sì.Checked = "false" And RBTpilastri_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If
        ' Columns (9 + 3 + 11 = 23), pilotis (2 + 10) and raised storeys (2 + 3) together make up
        ' one row of 40 columns.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        'Pilotis     REVISIONE 07/12/2016

        c1 = RBTpilotis_sì.Checked
        c2 = RBTpilotis_no.Checked
        If RBTpilotis_sì.Checked = "true" Then
            c1 = "l" : c2 = " "
        ElseIf RBTpilotis_no.Checked = "true" Then
            c1 = " " : c2 = "l"
        ElseIf RBTpilotis_sì.Checked = "false" And RBTpilotis_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 10
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)
        '**************************************************************
        '************************* sopraelevazioni   REVISIONE 07/12/2016
        c1 = RBTsoprael_sì.Checked
        c2 = RBTsoprael_no.Checked

        If RBTsoprael_sì.Checked = "true" Then
            c1 = "l" : c2 = " "
        ElseIf RBTsoprael_no.Checked = "true" Then
            c1 = " " : c2 = "l"
        ElseIf RBTsoprael_sì.Checked = "false" And RBTsoprael_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If
        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        '*************************************************************
        'danno sismico

        c6 = RBTdanno_1.Checked
        c7 = RBTdanno_2.Checked
        c8 = RBTdanno_3.Checked
        c9 = RBTdanno_4.Checked

        ' Damage uses c6 to c9 instead of c1 to c4. This works because the chain assigns all four
        ' in every branch, but the cells below must read the same four variables the chain sets.
        If RBTdanno_1.Checked = "true" Then
            c6 = "   l" : c7 = " " : c8 = " " : c9 = " "
        ElseIf RBTdanno_2.Checked = "true" Then
            c6 = " " : c7 = "   l" : c8 = " " : c9 = " "
        ElseIf RBTdanno_3.Checked = "true" Then
            c6 = " " : c7 = " " : c8 = " l" : c9 = " "
        ElseIf RBTdanno_4.Checked = "true" Then
            c6 = " " : c7 = " " : c8 = " " : c9 = " l"
        ElseIf RBTdanno_1.Checked = "false" And RBTdanno_2.Checked = "false" And RBTdanno_3.Checked = "false" And RBTdanno_4.Checked = "false" Then
            c6 = " " : c7 = " " : c8 = " " : c9 = " "
        End If

        ' The damage marks take 6 + 4 + 5 + 3 + 11 = 29 columns. The maintenance-state cells that
        ' follow (3 + 4 + 4 = 11) complete this row.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 6
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase(c6, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c7, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c8, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c9, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        'stato di manutenzione

        rbt_n1 = RBTstato_man_1.Checked
        rbt_n2 = RBTstato_man_2.Checked
        rbt_n3 = RBTstato_man_3.Checked
        ' Maintenance state is tested in list order like the radio groups above. Its marks carry
        ' one and two leading spaces on the second and third options.
        If RBTstato_man_1.Checked = "true" Then
            rbt_n1 = "l" : rbt_n2 = " " : rbt_n3 = " "
        ElseIf RBTstato_man_2.Checked = "true" Then
            rbt_n1 = " " : rbt_n2 = " l" : rbt_n3 = " "
        ElseIf RBTstato_man_3.Checked = "true" Then
            rbt_n1 = " " : rbt_n2 = " " : rbt_n3 = "  l"
        ElseIf RBTstato_man_1.Checked = "false" And RBTstato_man_2.Checked = "false" And RBTstato_man_3.Checked = "false" Then
            rbt_n1 = " " : rbt_n2 = " " : rbt_n3 = " "
        End If

        Cella = New PdfPCell(New Phrase(rbt_n1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(rbt_n2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(rbt_n3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.7
        Table.AddCell(Cella)

        c1 = CKBpubb.Checked
        c2 = CKBpriv.Checked

        ' Check boxes are independent, so each is tested on its own with If/Else rather than an
        ' ElseIf chain, and both can be marked at once. The character 3 prints as a check mark in
        ' ZapfDingbats. It is set at 8 points, larger than the 6-point circles of the radio
        ' groups.
        If CKBpubb.Checked = True Then c1 = "  3" Else c1 = " "

        If CKBpriv.Checked = True Then c2 = "3" Else c2 = " "

        ' Public and private ownership fill one 13-point row: 9-column indent, 9 columns, then 22
        ' columns to the right edge.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 22
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        'Morfologia

        rbt_n1 = RBTmorf_1.Checked
        rbt_n2 = RBTmorf_2.Checked
        rbt_n3 = RBTmorf_3.Checked

        ' Morphology row: 9 + 5 + 10 + 16 = 40 columns, 13 points tall. The marks carry two, four
        ' and zero leading spaces respectively.
        If RBTmorf_1.Checked = "true" Then
            rbt_n1 = "  l" : rbt_n2 = " " : rbt_n3 = " "
        ElseIf RBTmorf_2.Checked = "true" Then
            rbt_n1 = " " : rbt_n2 = "    l" : rbt_n3 = " "
        ElseIf RBTmorf_3.Checked = "true" Then
            rbt_n1 = " " : rbt_n2 = " " : rbt_n3 = "l"
        ElseIf RBTmorf_1.Checked = "false" And RBTmorf_2.Checked = "false" And RBTmorf_3.Checked = "false" Then
            rbt_n1 = " " : rbt_n2 = " " : rbt_n3 = " "
        End If

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(rbt_n1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(rbt_n2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 10
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(rbt_n3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        'unico livello
        c5 = CKBubi_1.Checked

        '2 livelli = 2/4 unità immob

        c6 = CKBubi_2.Checked

        ' Testing Checked without = True is the same Boolean test as the = True form used for the
        ' other check boxes.
        If CKBubi_1.Checked Then c5 = "  3" Else c5 = " "

        If CKBubi_2.Checked = True Then c6 = "   3" Else c6 = " "
        '****************************************************

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c5, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c6, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 15
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        'Zona sismica

        c1 = RBTzona_1.Checked
        c2 = RBTzona_2.Checked
        c3 = RBTzona_3.Checked

        ' Seismic-zone row: a 16-column indent, then 4 + 8 + 12 columns for the three marks, 12.6
        ' points tall.
        If RBTzona_1.Checked = "true" Then
            c1 = "     l" : c2 = " " : c3 = " "
        ElseIf RBTzona_2.Checked = "true" Then
            c1 = " " : c2 = "     l" : c3 = " "
        ElseIf RBTzona_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = "   l"
        ElseIf RBTzona_1.Checked = "false" And RBTzona_2.Checked = "false" And RBTzona_3.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " "
        End If

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 12
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        'gruppo istituzioni

        c1 = CKBinst_1.Checked
        c2 = CKBinst_2.Checked
        c3 = CKBinst_3.Checked
        c4 = CKBinst_4.Checked
        c5 = CKBinst_5.Checked

        ' The five institution boxes are independent check marks, any number of which may print.
        ' With the 10-column indent they fill one row: 10 + 4 + 5 + 8 + 8 + 5 = 40.
        If CKBinst_1.Checked Then c1 = " 3" Else c1 = " "
        If CKBinst_2.Checked Then c2 = " 3" Else c2 = " "
        If CKBinst_3.Checked Then c3 = "  3" Else c3 = " "
        If CKBinst_4.Checked Then c4 = "  3" Else c4 = " "
        If CKBinst_5.Checked Then c5 = " 3" Else c5 = " "

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 10
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c4, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c5, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        'locale
        c1 = CKBlocal_1.Checked
        c2 = CKBlocal_2.Checked
        c3 = CKBlocal_3.Checked

        ' The three local check boxes follow a 14-column indent: 14 + 13 + 8 + 5 = 40 columns, one
        ' row.
        If CKBlocal_1.Checked Then c1 = " 3" Else c1 = " "
        If CKBlocal_2.Checked Then c2 = "  3" Else c2 = " "
        If CKBlocal_3.Checked Then c3 = " 3" Else c3 = " "

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 14
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        ''Regolarità

        c1 = RBTr_1.Checked
        c2 = RBTr_2.Checked
        c3 = RBTr_3.Checked
        c4 = RBTr_4.Checked

        ' The four regularity marks (13 + 3 + 4 + 3 + 12 = 35 columns) share a row with the flood
        ' pair that follows (2 + 3).
        If RBTr_1.Checked = "true" Then
            c1 = "l" : c2 = " " : c3 = " " : c4 = " "
        ElseIf RBTr_2.Checked = "true" Then
            c1 = " " : c2 = "    l" : c3 = " " : c4 = " "
        ElseIf RBTr_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = "l" : c4 = " "
        ElseIf RBTr_4.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = "  l"
        ElseIf RBTr_1.Checked = "false" And RBTr_2.Checked = "false" And RBTr_3.Checked = "false" And RBTr_4.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " "
        End If

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 13
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c4, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 12
        Cella.Rowspan = 1
        ' Row height comes from the tallest fixed height among the row's cells. The 12 set here
        ' does not shorten the row below the 12.6 of its neighbours.
        Cella.FixedHeight = 12
        Table.AddCell(Cella)

        ''alluvioni       ( alluvioni_1)
        c1 = RBTalluvio_sì.Checked
        c2 = RBTalluvio_no.Checked

        ' Flood yes/no closes the regularity row. The no mark's two leading spaces move it about
        ' 3.3 points into its 3-column cell.
        If RBTalluvio_sì.Checked = "true" Then
            c1 = "l" : c2 = " "
        ElseIf RBTalluvio_no.Checked = "true" Then
            c1 = " " : c2 = "  l"
        ElseIf RBTalluvio_sì.Checked = "false" And RBTalluvio_no.Checked = "false" Then
            c1 = " " : c2 = " "
        End If

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        ''**************************************************************
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 40
        Cella.Rowspan = 1
        ' A full-width 19-point blank separates the upper option block from the recovery and
        ' history section below.
        Cella.FixedHeight = 19
        Table.AddCell(Cella)
        '******************************************************************************************
        'funzionalità interventi recuperati
        'modificata nell interpretazione 07/12/2016)
        c1 = RBTfun_1.Checked
        c2 = RBTfun_2.Checked
        c3 = RBTfun_3.Checked
        c4 = RBTfun_4.Checked

        ' The four recovery-functionality marks (11 + 9 + 7 + 7 + 3 = 37 columns) share a row with
        ' TXBfun_4 in 2 columns and a final 1-column blank. The fourth option's six spaces move
        ' its mark about 10 points.
        If RBTfun_1.Checked = "true" Then
            c1 = "    l" : c2 = " " : c3 = " " : c4 = " "
        ElseIf RBTfun_2.Checked = "true" Then
            c1 = " " : c2 = " l" : c3 = " " : c4 = " "
        ElseIf RBTfun_3.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " l" : c4 = " "
        ElseIf RBTfun_4.Checked = "true" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = "      l"
        ElseIf RBTfun_1.Checked = "false" And RBTfun_2.Checked = "false" And RBTfun_3.Checked = "false" And RBTfun_4.Checked = "false" Then
            c1 = " " : c2 = " " : c3 = " " : c4 = " "
        End If

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 9
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c4, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Cella.HorizontalAlignment = Element.ALIGN_LEFT
        Table.AddCell(Cella)


        'aggiorn.data
        Cella = New PdfPCell(New Phrase(TXBfun_4.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 1
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        ''***********************************************************************
        ''************************Epoca di costruzione

        c1 = CKBeme_1.Checked
        c2 = CKBeme_2.Checked
        c3 = CKBeme_3.Checked
        c4 = CKBeme_4.Checked
        c5 = CKBeme_5.Checked
        c6 = CKBeme_6.Checked

        ' The six construction-period boxes are check boxes, so more than one period can be ticked
        ' at once. With the 11-column indent they fill one row: 11 + 4 + 4 + 3 + 3 + 5 + 10 = 40.
        If CKBeme_1.Checked Then c1 = "     3" Else c1 = " "

        If CKBeme_2.Checked Then c2 = "3" Else c2 = " "

        If CKBeme_3.Checked Then c3 = "3" Else c3 = " "

        If CKBeme_4.Checked Then c4 = "  3" Else c4 = " "

        If CKBeme_5.Checked Then c5 = "  3" Else c5 = " "

        ' Eight leading spaces at 8 points, about 2.2 points each, push the last mark roughly 17.8
        ' points into its 10-column cell.
        If CKBeme_6.Checked Then c6 = "        3" Else c6 = " "

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c1, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c2, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c3, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c4, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c5, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(c6, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 10
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)
        '*****************************************************************
        ' uso

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        ' The four-space prefix indents the first use by about 8.9 points at 8-point Helvetica.
        ' The row is 11 + 19 + 10 = 40 columns, with the second use in the last 10.
        Cella = New PdfPCell(New Phrase("    " & CMBuso_1.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 19
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(CMBuso_2.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 10
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        ' The two year values are right-aligned in 16 and 19 columns. With the 5-column blank
        ' after them they fill one 13-point row.
        Cella = New PdfPCell(New Phrase(TXBanno_p.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBanno_c.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 19
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)
        '*****************************************************************

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 13
        Table.AddCell(Cella)

        ' The number of people ends 21 columns from the left edge. The 19-column blank after it
        ' completes the row.
        Cella = New PdfPCell(New Phrase(TXBpersone.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 21
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        '*************************************************************
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 19
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        ' ore generici

        Cella = New PdfPCell(New Phrase(TXBore_g.Text, FontFactory.GetFont("Helvetica", 8)))
        ' The two hour values are right-aligned in 19 and 16 columns. The 5-column blank that
        ' follows closes the row.
        Cella.Border = 0
        Cella.Colspan = 19
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBore_m.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 16
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        ''                INTERVENTI DI MANUTENZIONE
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)


        Dim irbta1, irbta2, irbta3, irbta4, irbta5, irbta6, irbta7 As String
        irbta1 = RBTinterv_sì.Checked
        irbta2 = RBTinterv_no.Checked

        ' Uses its own irbta variables but the same pattern as the other two-button groups: the
        ' string comparison converts to Boolean, and the final branch blanks both marks.
        If RBTinterv_sì.Checked = "true" Then
            irbta1 = "  l" : irbta2 = " "
        ElseIf RBTinterv_no.Checked = "true" Then
            irbta1 = " " : irbta2 = " l"
        ElseIf RBTinterv_sì.Checked = "false" And RBTinterv_no.Checked = "false" Then
            irbta1 = " " : irbta2 = " "
        End If

        ' This row holds a 17-column indent, the two intervention marks (2 + 5), the intervention
        ' year right-aligned in 11 columns, and a 5-column blank: 40 in all.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 17
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(irbta1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 2
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(irbta2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase(TXBanno_int.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        'spazio

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 5
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.6
        Table.AddCell(Cella)

        Dim irbt_c1, irbt_c2, irbt_c3, irbt_c4, irbt_c6, irbt_c5, irbt_c7 As String

        irbt_c1 = CKBinterv_1.Checked

        irbt_c2 = CKBinterv_2.Checked

        irbt_c3 = CKBinterv_3.Checked

        irbt_c4 = CKBinterv_4.Checked

        irbt_c5 = CKBinterv_5.Checked

        irbt_c6 = CKBinterv_6.Checked

        irbt_c7 = CKBinterv_7.Checked

        ' Each intervention box prints the same five-space-padded check mark, about 11 points into
        ' its cell. These are check boxes, so any combination can be marked.
        If CKBinterv_1.Checked Then irbt_c1 = "     3" Else irbt_c1 = " "
        If CKBinterv_2.Checked Then irbt_c2 = "     3" Else irbt_c2 = " "
        If CKBinterv_3.Checked Then irbt_c3 = "     3" Else irbt_c3 = " "
        If CKBinterv_4.Checked Then irbt_c4 = "     3" Else irbt_c4 = " "
        If CKBinterv_5.Checked Then irbt_c5 = "     3" Else irbt_c5 = " "
        If CKBinterv_6.Checked Then irbt_c6 = "     3" Else irbt_c6 = " "
        If CKBinterv_7.Checked Then irbt_c7 = "     3" Else irbt_c7 = " "


        ' Each of the seven intervention marks gets its own 12.8-point row: a 7-column blank
        ' followed by a 33-column cell. The seven rows stack one below the other in the order the
        ' boxes are listed.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(irbt_c1, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 33
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(irbt_c2, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 33
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase(irbt_c3, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 33
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(irbt_c4, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 33
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(irbt_c5, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 33
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase(irbt_c6, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 33
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase(irbt_c7, FontFactory.GetFont("ZapfDingbats", 8)))
        Cella.Border = 0
        Cella.Colspan = 33
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        'epoche intervenenti su edificio
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        ' Three identical event rows follow, each 11 + 7 + 3 + 3 + 4 + 8 + 4 = 40 columns. The
        ' event name has only 7 columns, about 87 points, after its four-space indent, so longer
        ' names wrap and are cut at the row height.
        Cella = New PdfPCell(New Phrase("    " & CMBevento_1.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)


        ' The three date parts are printed from separate text boxes, in 3, 3 and 4 columns, with
        ' no splitting or validation. Whatever each box holds appears as typed.
        Cella = New PdfPCell(New Phrase(TXBdata_a1.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBdata_a2.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBdata_a3.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        ' The event type is right-aligned in 8 columns. The 4-column blank after it completes the
        ' event row.
        Cella = New PdfPCell(New Phrase(CMBtipo_1.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("    " & CMBevento_2.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase(TXBdata_b1.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBdata_b2.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBdata_b3.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(CMBtipo_2.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("    " & CMBevento_3.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)


        Cella = New PdfPCell(New Phrase(TXBdata_c1.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBdata_c2.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 3
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(TXBdata_c3.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase(CMBtipo_3.Text, FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 8
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 4
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        '********************************************************************************
        '************* VERIFICATO
        '********************************************************************************
        '**  40   

        Dim rbt_es1, rbt_es2, rbt_es3 As String
        rbt_es1 = RBTverif_1.Checked
        rbt_es2 = RBTverif_2.Checked
        rbt_es3 = RBTverif_3.Checked
        ' The verification result uses the same ordered chain as the other radio groups. Its three
        ' marks carry five, six and zero leading spaces.
        If RBTverif_1.Checked = "true" Then
            rbt_es1 = "     l" : rbt_es2 = " " : rbt_es3 = " "
        ElseIf RBTverif_2.Checked = "true" Then
            rbt_es1 = " " : rbt_es2 = "      l" : rbt_es3 = " "
        ElseIf RBTverif_3.Checked = "true" Then
            rbt_es1 = " " : rbt_es2 = " " : rbt_es3 = "l"
        ElseIf RBTverif_1.Checked = "false" And RBTverif_2.Checked = "false" And RBTverif_3.Checked = "false" Then
            rbt_es1 = " " : rbt_es2 = " " : rbt_es3 = " "
        End If

        ' The last row of the form is a 7-column indent and the three verification marks in 10, 11
        ' and 12 columns, 40 in total.
        Cella = New PdfPCell(New Phrase("", FontFactory.GetFont("Helvetica", 8)))
        Cella.Border = 0
        Cella.Colspan = 7
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Cella.HorizontalAlignment = Element.ALIGN_RIGHT
        Table.AddCell(Cella)

        '** 1

        Cella = New PdfPCell(New Phrase(rbt_es1, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 10
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        '** 2

        Cella = New PdfPCell(New Phrase(rbt_es2, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 11
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        '** 3

        Cella = New PdfPCell(New Phrase(rbt_es3, FontFactory.GetFont("ZapfDingbats", 6)))
        Cella.Border = 0
        Cella.Colspan = 12
        Cella.Rowspan = 1
        Cella.FixedHeight = 12.8
        Table.AddCell(Cella)

        ' The table is added once, after the image. If the summed row heights ever exceed the page
        ' height, iTextSharp continues the table on a new page, and that page has no background
        ' scan. doc.Close writes the PDF; the output file is closed after it, as the writer leaves it open.
        doc.Add(Table)
        doc.Close()
        flusso.Close()

    End Sub


End Class
