Imports System.Data.OleDb
Partial Public Class Indice
    ''' <summary>
    ''' The header of a CLE. The default instance (Aggiungi) starts a new CLE; Cle.apri_CLE opens a
    ''' new instance, fills it after Load and locks the location.
    ''' </summary>
    Private stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False"

    ''' <summary>
    ''' Only the region list is loaded at start. The province and comune combos and the ISTAT code
    ''' boxes are handed to the scelta_ helpers when a choice changes.
    ''' </summary>
    Private Sub Indice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carica_regioni(CMBregione)
    End Sub
    Private Sub CMBregione_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBregione.SelectedIndexChanged
        ' Every lower combo and code box is passed along, so scelta_regione can act on the
        ' province and comune levels as well as the region code.
        scelta_regione(CMBregione, TXBistat1, CMBprovincia, TXBistat2, CMBcomune, TXBistat3)
    End Sub
    Private Sub CMBprovincia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBprovincia.SelectedIndexChanged
        scelta_provincia(CMBprovincia, TXBistat2, CMBcomune, TXBistat3)
    End Sub
    Private Sub CMBcomune_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBcomune.SelectedIndexChanged
        scelta_comune(CMBcomune, TXBistat2, TXBistat3)
    End Sub

    ''' <summary>
    ''' A new CLE (TXBid_cle empty) gets its Indice row and the metadata placeholder ID_CLE & "M1";
    ''' an existing one updates the date, soggetto, ufficio and responsabile.
    ''' </summary>
    Private Sub BTTsalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTsalva.Click
        ' An empty TXBid_cle means this CLE has no row yet. Once nuova_CLE succeeds it fills that
        ' box, so a second click on Salva takes the UPDATE branch.
        If TXBid_cle.Text = "" Then
            nuova_CLE()
        ElseIf esegui("UPDATE Indice SET data_in = ?, soggetto = ?, ufficio = ?, responsabile = ? WHERE ID_CLE = ?", DTPdata.Value.Date, TXBsoggetto.Text, TXBufficio.Text, TXBresp.Text, TXBid_cle.Text) Then
            MessageBox.Show("I dati modificati sono stati salvati correttamente.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
    End Sub
    Private Sub nuova_CLE()
        ' The comune code is required because it forms the second half of the new ID.
        If TXBistat3.Text = "" Then
            MessageBox.Show("Per poter salvare i dati, è necessario inserire:" + vbLf + "- il comune", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' The ID is the province code followed by the comune code. For example, TXBistat2 "058"
        ' and TXBistat3 "091" give "058091".
        Dim id As String = TXBistat2.Text & TXBistat3.Text
        Dim conn As New OleDbConnection(stringaConn)
        ' Counts rows that already have this ID, so a duplicate is refused before any INSERT runs.
        Dim cm As New OleDbCommand("SELECT COUNT(*) FROM Indice WHERE ID_CLE = ?", conn)
        cm.Parameters.AddWithValue("?", id)
        Try
            conn.Open()
            Dim dr As OleDbDataReader = cm.ExecuteReader
            dr.Read()
            ' Exit Sub inside Try still runs Finally, so the connection is closed on this path
            ' too.
            If dr.GetValue(0) > 0 Then
                MessageBox.Show("La CLE " & id & " è già presente nel database", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' A failed check stops the save, so nothing is inserted for an ID that was not
            ' checked.
            Exit Sub
        Finally
            conn.Close()
        End Try
        ' AndAlso runs the Metadati insert only after the Indice insert returns True. The form
        ' changes below happen only when both return True.
        If esegui("INSERT INTO Indice (data_in, regione, cod_reg, provincia, cod_prov, comune, cod_com, soggetto, ufficio, responsabile, ID_CLE) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", DTPdata.Value.Date, CMBregione.Text, TXBistat1.Text, CMBprovincia.Text, TXBistat2.Text, CMBcomune.Text, TXBistat3.Text, TXBsoggetto.Text, TXBufficio.Text, TXBresp.Text, id) _
            AndAlso esegui("INSERT INTO Metadati (id_metadato) VALUES (?)", id & "M1") Then
            ' Filling TXBid_cle sends later saves down the UPDATE branch. Cle.TXBid_CLE is the
            ' value the sheet lists use as their ID prefix.
            TXBid_cle.Text = id
            Cle.TXBid_CLE.Text = id
            ' The location combos are locked because the stored ID was built from them.
            CMBregione.Enabled = False
            CMBprovincia.Enabled = False
            CMBcomune.Enabled = False
            BTTstampa.Enabled = True
            BTTannulla.Enabled = False
            ' The panels and sheet buttons are enabled only now, once both rows exist.
            For Each p As Panel In New Panel() {Panel1, Panel2, Panel3, Panel4, Panel5}
                p.Enabled = True
            Next
            For Each b As Button In New Button() {BTTes, BTTae, BTTac, BTTas, BTTus}
                b.Enabled = True
            Next
            MessageBox.Show("I dati inseriti sono stati salvati correttamente.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
    End Sub
    ''' <summary>Runs sSQL with its ? values in order; False (after the message) when it fails.</summary>
    Private Function esegui(ByVal sSQL As String, ByVal ParamArray valori() As Object) As Boolean
        ' Each call opens its own connection, and Finally closes it whether or not the command
        ' throws.
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL, conn)
        ' OleDb binds parameters by position, not by name, so valori must come in the order of the
        ' ? marks in sSQL.
        For Each v As Object In valori
            cm.Parameters.AddWithValue("?", v)
        Next
        Try
            conn.Open()
            ' The result stays at its default of False unless this returns without throwing. The
            ' affected-row count is not checked, so an UPDATE that matches no row still returns
            ' True.
            cm.ExecuteNonQuery()
            esegui = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn.Close()
        End Try
    End Function

    Private Sub BTTannulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTannulla.Click
        Me.Close()
    End Sub
    ''' <summary>Opens the CLE's print folder stampe\CLE_&lt;ID_CLE&gt;, created when missing.</summary>
    Private Sub BTTstampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTstampa.Click
        Dim path As String = Application.StartupPath & "\stampe\CLE_" & TXBid_cle.Text
        ' CreateDirectory does nothing when the folder exists and creates missing parents such as
        ' stampe.
        System.IO.Directory.CreateDirectory(path)
        ' Starting a folder path opens it in the system file browser.
        System.Diagnostics.Process.Start(path)
    End Sub
    ''' <summary>Cle hid itself when it opened this window.</summary>
    Private Sub Indice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' FormClosing covers both Annulla and the window's close box, so Cle reappears either way.
        Cle.Show()
    End Sub
End Class
