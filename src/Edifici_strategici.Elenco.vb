Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class Edifici_strategici
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The folder is the same archivio_ES path that recupero_dati writes to and apri_stampa opens,
    ''' built from the current CLE id.
    ''' </summary>
    Private Sub cancella_schede()
        Dim path As String = ""
        Dim path_cle As String = Application.StartupPath
        path = path_cle & "\stampe\CLE_" & Cle.TXBid_CLE.Text & "\archivio_ES"
        SvuotaDir(path)
    End Sub
    ''' <summary>
    ''' stampatutto creates the folder before calling here, so it exists by the time GetFiles runs.
    ''' </summary>
    Sub SvuotaDir(ByVal cartella As String)
        Dim rDirInfo As New System.IO.DirectoryInfo(cartella)
        Dim rFileInfo As System.IO.FileInfo
        ' Deletes top-level files only, leaving subfolders; a missing folder throws
        ' DirectoryNotFoundException.
        For Each rFileInfo In rDirInfo.GetFiles()
            ' A failed delete throws, leaving the remaining files in place.
            rFileInfo.Delete()
        Next
    End Sub
    ''' <summary>
    ''' On showing and on return from a sheet: the count, the list and the hidden grid of every
    ''' column that recupero_dati prints, for the sheets of the current CLE. A sheet chosen
    ''' earlier stays chosen (TXBcodice_ES), as in Cle: Activated also runs when a message box closes.
    ''' </summary>
    Private Sub Edifici_strategici_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Running on every activation keeps the count, the list and the hidden grid in step with
        ' the database after a sheet form closes or a row is deleted.
        conta_schede()
    End Sub
    ''' <summary>
    ''' One connection serves three reads in order: the count through a reader, then two adapters
    ''' filling a new DataSet. One table feeds the visible list and the other holds every column for
    ''' printing.
    ''' </summary>
    Private Sub conta_schede()
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        ' The same prefix match as the two lists below, so the counter and the lists cover the
        ' same sheets.
        Dim cm As New OleDbCommand("SELECT COUNT(ID_ES) FROM scheda_ES WHERE ID_ES LIKE ?", conn)
        cm.Parameters.AddWithValue("?", Cle.TXBid_CLE.Text & "%")
        Dim elenco As New OleDbDataAdapter("SELECT denom,indirizzo,civico,ID_ES,test FROM scheda_ES WHERE ID_ES LIKE ? ORDER BY ID_ES", conn)
        ' Each adapter has its own command and therefore needs its own parameter, even though the
        ' value is the same.
        elenco.SelectCommand.Parameters.AddWithValue("?", Cle.TXBid_CLE.Text & "%")
        Dim tutto As New OleDbDataAdapter("SELECT * FROM scheda_ES WHERE ID_ES LIKE ? ORDER BY ID_ES", conn)
        tutto.SelectCommand.Parameters.AddWithValue("?", Cle.TXBid_CLE.Text & "%")
        Dim ds As New DataSet("es")
        Try
            conn.Open()
            Dim dr As OleDbDataReader = cm.ExecuteReader
            ' COUNT returns one row, so Read succeeds, and the number is turned into text for the
            ' counter.
            If dr.Read Then TXBrich.Text = dr.GetValue(0)
            ' The reader is closed before the adapters run, because an OleDbConnection allows only
            ' one open reader at a time.
            dr.Close()
            elenco.Fill(ds, "elenco")
            tutto.Fill(ds, "tutto")
            ' The old columns go first because the image column below is added by hand. Without
            ' this, every reactivation would add another Completa column.
            DTGedifici.Columns.Clear()
            ' Binding generates one column per field in SELECT order, which is why indexes 0 to 4
            ' below are denom, indirizzo, civico, ID_ES and test.
            DTGedifici.DataSource = ds.Tables("elenco")
            DTGedifici.Columns(0).HeaderText = "Denominazione"
            DTGedifici.Columns(1).HeaderText = "Indirizzo"
            DTGedifici.Columns(2).HeaderText = "Civico"
            DTGedifici.Columns(3).HeaderText = "Codice ES"
            ' The raw test text is hidden; the image column bound to the same field shows it
            ' instead.
            DTGedifici.Columns(4).Visible = False
            Dim c = New DataGridViewImageColumn()
            c.Name = "completa"
            c.HeaderText = "Completa"
            ' With NullValue set to Nothing, a cell without an icon stays blank instead of showing
            ' the image column's default placeholder.
            c.DefaultCellStyle.NullValue = Nothing
            ' Bound to test, so each cell holds the "ok"/"ko" text that formatto swaps for an icon
            ' while drawing.
            c.DataPropertyName = "test"
            DTGedifici.Columns.Add(c)
            DTGedifici.ClearSelection()
            ' recupero_dati reads this grid by column name, so printing always uses what the last
            ' conta_schede loaded.
            DTGnascosto.DataSource = ds.Tables("tutto")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub
    Private Sub DTGedifici_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DTGedifici.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' A generated column is named after its field, so "ID_ES" finds it, and FormattedValue
        ' gives the id as text.
        TXBcodice_ES.Text = DTGedifici.Item("ID_ES", e.RowIndex).FormattedValue
        BTTmodifica.Enabled = True
        BTTelimina.Enabled = True
    End Sub
    ''' <summary>Shows the sheet's "ok"/"ko" (its test column) as the icon.</summary>
    Private Sub formatto(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DTGedifici.CellFormatting
        ' CellFormatting fires for every cell of the grid; the name test limits the swap to the
        ' icon column.
        If DTGedifici.Columns(e.ColumnIndex).Name.Equals("completa") Then
            ' TryCast gives Nothing for a null field, which falls to Case Else and leaves the cell
            ' empty.
            Select Case TryCast(e.Value, String)
                Case "ok"
                    e.Value = My.Resources.ok
                Case "ko"
                    e.Value = My.Resources.ko
                Case Else
                    e.Value = Nothing
            End Select
        End If
    End Sub
    Private Sub BTTmodifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTmodifica.Click
        If TXBcodice_ES.Text = "" Then
            MessageBox.Show("Selezionare una scheda ES", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            apri_ES()
        End If
    End Sub
    ''' <summary>Deletes the chosen sheet's row and its PDF, then reloads the list.</summary>
    Private Sub BTTelimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTelimina.Click
        If TXBcodice_ES.Text = "" Then
            MessageBox.Show("Selezionare una scheda ES", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' Only OK deletes; Cancel or closing the box leaves the row and its PDF alone.
        If MessageBox.Show("Eliminare la scheda selezionata?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.OK Then
            Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
            Dim cm As New OleDbCommand("DELETE FROM scheda_ES WHERE ID_ES = ?", conn)
            cm.Parameters.AddWithValue("?", TXBcodice_ES.Text)
            Try
                conn.Open()
                ' A code that matches no row deletes nothing and raises no error.
                cm.ExecuteNonQuery()
                ' The name follows the pattern recupero_dati writes, ES_<ID_ES>.pdf. The file is
                ' removed only after the DELETE succeeds; a failed DELETE jumps to the Catch and
                ' keeps it.
                Dim pdf As String = Application.StartupPath & "\stampe\CLE_" & Cle.TXBid_CLE.Text & "\archivio_ES\ES_" & TXBcodice_ES.Text & ".pdf"
                If System.IO.File.Exists(pdf) Then System.IO.File.Delete(pdf)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                conn.Close()
            End Try
            ' Clearing the code and disabling both buttons stops either button from acting on a
            ' row that no longer exists.
            TXBcodice_ES.Text = ""
            BTTmodifica.Enabled = False
            BTTelimina.Enabled = False
            ' The list is reloaded at once rather than at the next activation.
            conta_schede()
        End If
    End Sub
    ''' <summary>An empty sheet whose region, province and comune start as the CLE's.</summary>
    Private Sub TSBaggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBaggiungi.Click, TSMaggiungi.Click
        Dim nuova As New scheda_ES
        nuova.Show()
        Elenchi.luogo_CLE(Cle.TXBid_CLE.Text, nuova.CMBregione, nuova.TXBistat1, nuova.CMBprovincia, nuova.TXBistat2, nuova.CMBcomune, nuova.TXBistat3)
        ' Hidden rather than closed, so this instance stays alive and its Activated handler
        ' reloads the list when it is shown again.
        Me.Hide()
    End Sub
    Private Sub TSBstampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBstampa.Click, TSMstampa.Click
        stampatutto()
        ' Every PDF is rebuilt first, then the folder opens to show them.
        apri_stampa()
    End Sub
    ''' <summary>Makes the CLE's archivio_ES folder if missing, empties it and prints every sheet.</summary>
    Private Sub stampatutto()
        Me.Cursor = Cursors.WaitCursor
        ' CreateDirectory builds each missing level and does nothing if the folder exists. Both
        ' cancella_schede and the FileStreams in recupero_dati need it to be there.
        System.IO.Directory.CreateDirectory(Application.StartupPath & "\stampe\CLE_" & Cle.TXBid_CLE.Text & "\archivio_ES")
        ' Emptying the folder before writing means it ends up with PDFs only for sheets that still
        ' exist.
        cancella_schede()
        recupero_dati()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub TSBcartella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBcartella.Click, TSMcartella.Click
        apri_stampa()
    End Sub
    Private Sub apri_stampa()
        Dim stampapath As String = Application.StartupPath & "\stampe\CLE_" & Cle.TXBid_CLE.Text & "\archivio_ES"
        ' Created if missing, so opening it does not fail for a CLE that was never printed.
        System.IO.Directory.CreateDirectory(stampapath)
        ' Starting a folder path goes through the shell, which opens it in the file browser.
        Process.Start(stampapath)
    End Sub
    Private Sub TSBmanualeCLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBmanualeCLE.Click, ToolStripMenuItem2.Click
        ' The leading backslash is needed because apri_pdf appends the name directly to
        ' StartupPath.
        apri_pdf("\Manuale.pdf")
    End Sub
    Private Sub TSBistruzioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBistruzioni.Click, ToolStripMenuItem3.Click
        apri_pdf("\Istruzioni.pdf")
    End Sub
    ''' <summary>Opens a PDF beside the program in AcroRd32.exe, as Cle.aprimanuale does.</summary>
    Private Sub apri_pdf(ByVal nome As String)
        Dim myProcess As New Process
        With myProcess.StartInfo
            ' The path is quoted so that a program folder with spaces reaches the reader as one
            ' argument.
            .Arguments = """" & Application.StartupPath & nome & """"
            ' With shell execution the bare program name is resolved by the shell instead of
            ' needing a full path.
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .FileName = "AcroRd32.exe"
        End With
        myProcess.Start()
        ' Close and Dispose release only this Process object; the reader it started keeps running.
        myProcess.Close()
        myProcess.Dispose()
    End Sub
    Private Sub TSBinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBinfo.Click, TSMinfo.Click
        Dim frmInfo As New startup
        ' The info window is shown modeless, so this form stays usable while it is open.
        frmInfo.Show()
    End Sub
End Class
