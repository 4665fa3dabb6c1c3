Imports System.Data.OleDb

''' <summary>
''' Brings the US sheets of one CLE from another database file (an export, or any CLE_db.MDB):
''' that CLE's sheets in CLE_db.MDB are replaced by the file's, as Importa_cle does for metadata.
''' </summary>
Partial Public Class Importa_US
    Inherits System.Windows.Forms.Form

    Private Sub Importa_US_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The CLE code from the Cle form becomes the prefix that picks which sheets are imported.
        TXBcomune.Text = Cle.TXBid_CLE.Text
    End Sub

    Private Sub BTTsfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTsfoglia.Click
        Dim scelta As New OpenFileDialog
        ' The filter offers database files first, with all files as a second choice.
        scelta.Filter = "Database (*.mdb)|*.mdb;*.MDB|Tutti i file (*.*)|*.*"
        If scelta.ShowDialog() = DialogResult.OK Then TXBfile.Text = scelta.FileName
    End Sub

    ''' <summary>Reads the file's sheets whose ID_US starts with the CLE code, then replaces this CLE's.</summary>
    Private Sub BTTimporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTimporta.Click
        Dim schede As New DataTable
        Dim connFile As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & TXBfile.Text & ";Persist Security Info=False")
        ' The file is queried with the same column list used for the local insert, so the two
        ' tables line up column by column.
        Dim leggi As New OleDbDataAdapter("SELECT " & scheda_US.colonne_US & " FROM scheda_US WHERE ID_US LIKE ?", connFile)
        ' The code with a trailing % matches every ID_US starting with it: "ABC" gives "ABC%",
        ' which matches "ABC1" and "ABC27".
        leggi.SelectCommand.Parameters.AddWithValue("@ID_US", TXBcomune.Text & "%")
        Try
            connFile.Open()
            leggi.Fill(schede)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' A failed read leaves the function before the local delete, so this CLE's existing
            ' sheets stay untouched.
            Exit Sub
        Finally
            connFile.Close()
        End Try
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
        Dim cancella As New OleDbCommand("DELETE FROM scheda_US WHERE ID_US LIKE ?", conn)
        cancella.Parameters.AddWithValue("@ID_US", TXBcomune.Text & "%")
        Try
            conn.Open()
            ' The CLE's sheets are deleted before the inserts. When the file holds no matching
            ' sheets, they are still removed and 0 is reported.
            cancella.ExecuteNonQuery()
            For Each riga As DataRow In schede.Rows
                ' One ? per filled column. The values of ItemArray are bound in column order,
                ' matching the order of colonne_US.
                Dim inserisci As New OleDbCommand("INSERT INTO scheda_US (" & scheda_US.colonne_US & ") VALUES (" & String.Join(",", Enumerable.Repeat("?", schede.Columns.Count)) & ")", conn)
                For Each valore As Object In riga.ItemArray
                    inserisci.Parameters.AddWithValue("?", valore)
                Next
                inserisci.ExecuteNonQuery()
            Next
            MessageBox.Show("Schede US importate: " & schede.Rows.Count, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub BTTchiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTchiudi.Click
        Me.Close()
    End Sub

    Private Sub Importa_US_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing always shows the Unità list again.
        Unità.Show()
    End Sub

End Class
