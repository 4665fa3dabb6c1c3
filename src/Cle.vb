' Lists the CLE records kept in the Jet database CLE_db.MDB in the startup folder and routes the
' user to the forms that add, edit, delete or export them. Each time the form is activated it
' counts the Indice rows and, if there are any, rebuilds the grid from a join of Indice with
' Metadati, then marks each row "ok" or "ko" according to whether its metadata fields are filled.
' Clicking a row copies its hidden ID_CLE into TXBid_CLE, and the edit, metadata and delete
' buttons check that box against the "-" sentinel before acting. Every database step opens its own
' OleDb connection, reports any exception in a message box and carries on, so no connection or
' transaction spans two calls. Toolbar buttons and menu items come in pairs that call the same
' helpers.
Imports System.Data.OleDb
Imports System.IO
Public Class Cle
    ''' <summary>
    ''' sSQL1 is overwritten with the SQL text of whichever query runs next. codice_CLE holds the
    ''' ID_CLE last taken from the grid or from TXBid_CLE, and BTTelimina_Click reads it to build
    ''' the print-folder path.
    ''' </summary>
    Public sSQL1, sSQL2, codice_CLE As String
    ''' <summary>
    ''' Runs every time the form regains focus, including after Indice or Metadati forms hide it and
    ''' it is shown again, so the grid is reloaded from the database on each return.
    ''' </summary>
    Private Sub Cle_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' "-" is the sentinel for "no record chosen"; the button handlers and the add handlers
        ' compare TXBid_CLE against it.
        If DTGcle.SelectedRows.Count = 0 Then
            TXBid_CLE.Text = "-"
        End If
        ' conta_schede reloads the grid, and compila clears the selection, so a new click is
        ' needed before the action buttons are enabled again by DTGcle_CellClick.
        conta_schede()
        ' With no id chosen, the three buttons that act on a record are disabled; they stay
        ' enabled otherwise until the next activation with no selection.
        If TXBid_CLE.Text = "-" Then
            BTTmodifica.Enabled = False
            BTTmeta.Enabled = False
            BTTelimina.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Counts Indice rows into TXBrich, then either rebuilds the grid through compila or just
    ''' empties it when the count is zero.
    ''' </summary>
    Private Sub conta_schede()
        ' The database path is relative to the executable's folder, so the .MDB must sit beside
        ' the program; every method builds the same Jet 4.0 connection string this way.
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "SELECT COUNT (ID_CLE) FROM Indice"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        Dim dr As OleDbDataReader
        Try
            ' An open failure is only reported; the State check below then skips the query, and
            ' TXBrich keeps whatever value it had before.
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                dr = cm.ExecuteReader
                While dr.Read
                    ' The COUNT query returns one row with one column, so the loop runs once and
                    ' the number lands in TXBrich as text, e.g. 12 becomes "12".
                    TXBrich.Text = dr.GetValue(0)
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        ' Close is called even when Open failed; closing a connection that is not open has no
        ' effect.
        conn.Close()
        ' The comparison is against the text "0", so a TXBrich that still holds an older count
        ' after a failed query decides the branch.
        If TXBrich.Text <> "0" Then
            ' Clearing the columns first removes the unbound image column added by compila on the
            ' previous load, so each rebuild starts from no columns and adds that column once.
            DTGcle.Columns.Clear()
            compila()
          Else
            DTGcle.Columns.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Records the ID_CLE of the clicked row and enables the buttons that act on one record.
    ''' </summary>
    Private Sub DTGcle_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DTGcle.CellClick
        Dim riga As Int32
        ' CurrentCell can be Nothing, for instance when the grid has no rows, so nothing is
        ' recorded then.
        If DTGcle.CurrentCell Is Nothing Then Exit Sub
        riga = DTGcle.CurrentCell.RowIndex
        ' Column 3 is Indice.ID_CLE, the fourth field of the SELECT in compila; it is hidden but
        ' still holds the value read here, so reordering that SELECT changes which field is taken.
        codice_CLE = DTGcle.Item(3, riga).FormattedValue
        TXBid_CLE.Text = codice_CLE
        BTTmodifica.Enabled = True
        BTTmeta.Enabled = True
        BTTelimina.Enabled = True
    End Sub
    ''' <summary>
    ''' Loads the grid from the Indice–Metadati join, labels and hides columns by position, adds the
    ''' "Metadati" status column, and then hands over to meta_completa to fill it.
    ''' </summary>
    Private Sub compila()
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        ' The join pairs each Indice row with every Metadati row whose id_metadato starts with its
        ' ID_CLE. For ID_CLE "X1", rows "X1" and "X1_2" both match, giving two grid rows, and an
        ' Indice row with no match is left out.
        sSQL1 = "SELECT Indice.regione,Indice.provincia,Indice.comune,Indice.ID_CLE, Metadati.* FROM Indice INNER JOIN Metadati ON Metadati.id_metadato LIKE Indice.ID_CLE&'%' ORDER by Indice.regione,Indice.provincia,Indice.comune"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbDataAdapter(sSQL1, conn)
        Dim ds As New DataSet("meta")
        Dim dv As DataView
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                ' Fill opens and closes the connection by itself if needed; the explicit Open
                ' above only decides, through State, whether Fill is attempted.
                cm.Fill(ds, "cle")
                Dim dt As DataTable = ds.Tables("cle")
                dv = dt.DefaultView
                ' Binding through the DataSet plus DataMember "cle" generates one grid column per
                ' query field, in SELECT order, which the positional indexes below rely on.
                DTGcle.DataSource = ds
                DTGcle.DataMember = "cle"
                ' Nothing is selected after a reload, so TXBid_CLE is set again only by a click.
                DTGcle.ClearSelection()
                DTGcle.Columns(0).HeaderText = "Regione"
                DTGcle.Columns(1).HeaderText = "Provincia"
                DTGcle.Columns(2).HeaderText = "Comune"
                ' The added image column receives the "ok"/"ko" text from meta_completa, and
                ' formatto turns that text into a picture when the cell is painted.
                Dim c = New DataGridViewImageColumn()
                c.Name = "Metadati"
                ' A Nothing NullValue makes a cell without a value paint blank instead of showing
                ' the default missing-image placeholder.
                c.DefaultCellStyle.NullValue = Nothing
                c.DataPropertyName = "Metadati"
                DTGcle.Columns.Add(c)
                DTGcle.Columns("Metadati").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DTGcle.Columns("Metadati").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                DTGcle.Columns("Metadati").Width = 5
                ' Sorting is switched off on every column, including the added one, so rows keep
                ' the ORDER BY order of the query.
                For Each d As DataGridViewColumn In DTGcle.Columns
                    d.SortMode = DataGridViewColumnSortMode.NotSortable
                Next
                ' Hiding is by position: index 3 is ID_CLE and 4 onward are the Metadati.* fields,
                ' so adding, removing or reordering fields in the query or the Metadati table
                ' shifts which columns these lines hide.
                DTGcle.Columns(3).Visible = False
                DTGcle.Columns(4).Visible = False
                DTGcle.Columns(5).Visible = False
                DTGcle.Columns(6).Visible = False
                DTGcle.Columns(7).Visible = False
                DTGcle.Columns(8).Visible = False
                DTGcle.Columns(9).Visible = False
                DTGcle.Columns(10).Visible = False
                DTGcle.Columns(11).Visible = False
                DTGcle.Columns(12).Visible = False
                DTGcle.Columns(13).Visible = False
                DTGcle.Columns(14).Visible = False
                DTGcle.Columns(15).Visible = False
                DTGcle.Columns(16).Visible = False
                DTGcle.Columns(17).Visible = False
                DTGcle.Columns(18).Visible = False
                DTGcle.Columns(19).Visible = False
                DTGcle.Columns(20).Visible = False
                DTGcle.Columns(21).Visible = False
                DTGcle.Columns(22).Visible = False
                DTGcle.Columns(23).Visible = False
                DTGcle.Columns(24).Visible = False
                DTGcle.Columns(25).Visible = False
                DTGcle.Columns(26).Visible = False
                DTGcle.Columns(27).Visible = False
                DTGcle.Columns(28).Visible = False
                DTGcle.Columns(29).Visible = False
                DTGcle.Columns(30).Visible = False
                DTGcle.Columns(31).Visible = False
                DTGcle.Columns(32).Visible = False
                DTGcle.Columns(33).Visible = False
                DTGcle.Columns(34).Visible = False
                DTGcle.Columns(35).Visible = False
                DTGcle.Columns(36).Visible = False
                DTGcle.Columns(37).Visible = False
                DTGcle.Columns(38).Visible = False
                DTGcle.Columns(39).Visible = False
                DTGcle.Columns(40).Visible = False
                DTGcle.Columns(41).Visible = False
                DTGcle.Columns(42).Visible = False
                ' Fill mode shares the width out again among the columns left visible (Mono does it only on layout).
                DTGcle.PerformLayout()
                ' meta_completa reads cells by the Metadati field names, so it must run after
                ' binding has created those columns.
                meta_completa()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Sets each row's "Metadati" cell to "ok" when every required metadata field has a value and
    ''' to "ko" otherwise, reading all values from the grid rather than from the database.
    ''' </summary>
    Private Sub meta_completa()
        Dim scala As Integer
        Dim disco_nome, disco_tel, disco_mail, disco_sito, file_URL, file_funz, genealog As String
        Dim contatto_nome, contatto_mail, contatto_sito, file_format, proprieta_contatto As String
        Dim precisione As Single
        Dim id_meta, metodo_format, multifonte, in_ambito, limitazione, vincoli_acc, vincoli_fru, vincoli_sic, file_descr, file_contatto, desc_meta, file_proprieta, proprieta_descr, ente_meta, ente_proprieta As String
        Dim ovest, est, sud, nord As Single
        Dim data_proprieta, data_meta As Date
        Dim categoria_iso As String
        Dim riga1, riga, a As Integer
        ' RowCount rows are visited as indexes 0 to RowCount - 1; with an empty grid riga1 is -1
        ' and the loop body never runs.
        riga = DTGcle.RowCount
        riga1 = riga - 1
        For a = 0 To riga1
            ' Cells are read by column name, which is the Metadati field name created by binding,
            ' so these lines are unaffected by the positional hiding in compila.
            id_meta = DTGcle("id_metadato", a).FormattedValue
            ente_meta = DTGcle("liv_gerarchico", a).FormattedValue
            ente_proprieta = DTGcle("resp_metadato_nome", a).FormattedValue
            proprieta_descr = DTGcle("resp_metadato_email", a).FormattedValue
            proprieta_contatto = DTGcle("resp_metadato_sito", a).FormattedValue
            ' An empty date cell is replaced by 01/01/1999, the value the check below treats as
            ' "not filled".
            If DTGcle("data_metadato", a).FormattedValue = "" Then
                data_proprieta = "01/01/1999"
            Else
                data_proprieta = DTGcle("data_metadato", a).FormattedValue
            End If
            file_proprieta = DTGcle("proprieta_dato_nome", a).FormattedValue
            file_descr = DTGcle("proprieta_dato_email", a).FormattedValue
            file_contatto = DTGcle("proprieta_dato_sito", a).FormattedValue
            If DTGcle("data_dato", a).FormattedValue = "" Then
                data_meta = "01/01/1999"
            Else
                data_meta = DTGcle("data_dato", a).FormattedValue
            End If
            in_ambito = DTGcle("ruolo", a).FormattedValue
            desc_meta = DTGcle("desc_dato", a).FormattedValue
            file_format = DTGcle("formato", a).FormattedValue
            multifonte = DTGcle("tipo_dato", a).FormattedValue
            contatto_nome = DTGcle("contatto_dato_nome", a).FormattedValue
            contatto_mail = DTGcle("contatto_dato_email", a).FormattedValue
            contatto_sito = DTGcle("contatto_dato_sito", a).FormattedValue
            limitazione = DTGcle("limitazione", a).FormattedValue
            vincoli_acc = DTGcle("vincoli_accesso", a).FormattedValue
            vincoli_fru = DTGcle("vincoli_fruibilita", a).FormattedValue
            vincoli_sic = DTGcle("vincoli_sicurezza", a).FormattedValue
            ' Empty numeric cells become 0 through VB's implicit conversion of "0", and 0 is what
            ' the check below treats as "not filled" for scala, the four estensione values and
            ' precisione.
            If DTGcle("scala", a).FormattedValue = "" Then
                scala = "0"
            Else
                scala = DTGcle("scala", a).FormattedValue
            End If
            categoria_iso = DTGcle("categoria_iso", a).FormattedValue
            If DTGcle("estensione_ovest", a).FormattedValue = "" Then
                ovest = "0"
            Else
                ovest = DTGcle("estensione_ovest", a).FormattedValue
            End If
            If DTGcle("estensione_est", a).FormattedValue = "" Then
                est = "0"
            Else
                est = DTGcle("estensione_est", a).FormattedValue
            End If
            If DTGcle("estensione_sud", a).FormattedValue = "" Then
                sud = "0"
            Else
                sud = DTGcle("estensione_sud", a).FormattedValue
            End If
            If DTGcle("estensione_nord", a).FormattedValue = "" Then
                nord = "0"
            Else
                nord = DTGcle("estensione_nord", a).FormattedValue
            End If
            metodo_format = DTGcle("formato_dati", a).FormattedValue
            disco_nome = DTGcle("distributore_dato_nome", a).FormattedValue
            disco_tel = DTGcle("distributore_dato_telefono", a).FormattedValue
            disco_mail = DTGcle("distributore_dato_email", a).FormattedValue
            disco_sito = DTGcle("distributore_dato_sito", a).FormattedValue
            file_URL = DTGcle("url_accesso_dato", a).FormattedValue
            file_funz = DTGcle("funzione_accesso_dato", a).FormattedValue
            If DTGcle("precisione", a).FormattedValue = "" Then
                precisione = "0"
            Else
                precisione = DTGcle("precisione", a).FormattedValue
            End If
            genealog = DTGcle("genealogia", a).FormattedValue
            ' A row is "ok" only if every field in this list differs from its placeholder: a
            ' single space for text, 01/01/1999 for the two dates and 0 for the numbers. Fields
            ' read above but not in the list, such as ruolo or categoria_iso, do not affect the
            ' result.
            If ente_proprieta <> " " And proprieta_descr <> " " And proprieta_contatto <> " " And data_proprieta <> "01/01/1999" And file_proprieta <> " " And file_descr <> " " And file_contatto <> " " And data_meta <> "01/01/1999" And desc_meta <> " " And contatto_nome <> " " And contatto_mail <> " " And contatto_sito <> " " And scala <> "0" And ovest <> "0" And est <> "0" And sud <> "0" And nord <> "0" And metodo_format <> " " And disco_nome <> " " And disco_tel <> " " And disco_mail <> " " And disco_sito <> " " And file_URL <> " " And file_funz <> " " And precisione <> "0" And genealog <> " " Then
                ' A plain string is stored in the image column; formatto swaps it for the matching
                ' resource image when the cell is formatted.
                DTGcle("Metadati", a).Value = "ok"
            Else
                DTGcle("Metadati", a).Value = "ko"
            End If
        Next
        ' Setting cell values can select cells, so the selection is cleared again to keep
        ' TXBid_CLE out of step with nothing.
        DTGcle.ClearSelection()
    End Sub
    ''' <summary>
    ''' CellFormatting handler that shows the ok or ko resource image instead of the stored text in
    ''' the "Metadati" column; other columns and other values pass through unchanged.
    ''' </summary>
    Private Sub formatto(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DTGcle.CellFormatting
        If DTGcle.Columns(e.ColumnIndex).Name.Equals("Metadati") Then
            ' DirectCast expects the cell value to be a String or Nothing; a Nothing value matches
            ' neither case and is left as is.
            Dim _value = DirectCast(e.Value, String)
            Select Case _value
                Case "ok"
                    e.Value = My.Resources.ok
                Case "ko"
                    e.Value = My.Resources.ko
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Clears the current id before showing the shared Indice form for a new entry, then hides this
    ''' form until it is activated again.
    ''' </summary>
    Private Sub TSMaggiungi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMaggiungi.Click
        TXBid_CLE.Text = "-"
        Indice.Show()
        Me.Hide()
    End Sub
    Private Sub TSBaggiungi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSBaggiungi.Click
        TXBid_CLE.Text = "-"
        Indice.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Opens the chosen record's Indice data for editing, or warns when the "-" sentinel shows
    ''' nothing is chosen.
    ''' </summary>
    Private Sub BTTmodifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTmodifica.Click
        If TXBid_CLE.Text = "-" Then
            MessageBox.Show("Selezionare una CLE", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            apri_CLE()
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Opens a new Indice form and fills it from the Indice row whose ID_CLE equals TXBid_CLE,
    ''' locking the location fields so the key data cannot be changed.
    ''' </summary>
    Private Sub apri_CLE()
        Dim frmIndice As New Indice
        frmIndice.Show()
        codice_CLE = TXBid_CLE.Text
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        ' The id is passed as a parameter rather than concatenated into the SQL text.
        sSQL1 = "SELECT data_in,regione,cod_reg,provincia,cod_prov,comune,cod_com,soggetto,ufficio,responsabile,ID_CLE FROM Indice WHERE ID_CLE = ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        ' OleDb binds "?" placeholders by their order, not by name, so the name given here has no
        ' effect.
        cm.Parameters.AddWithValue("?", codice_CLE)
        Dim dr As OleDbDataReader
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                dr = cm.ExecuteReader
                ' ID_CLE = ? normally yields one row; if several matched, each would overwrite the
                ' form's fields and the last one would remain.
                While dr.Read
                    ' GetDateTime and GetString throw on a database Null, which the Catch below
                    ' reports; fields after the failing one are then left unfilled.
                    frmIndice.DTPdata.Value = dr.GetDateTime(0)
                    ' DropDown style lets Text hold a value not in the list, and disabling the box
                    ' keeps the loaded region from being edited; the same pattern follows for
                    ' province and comune.
                    frmIndice.CMBregione.DropDownStyle = ComboBoxStyle.DropDown
                    frmIndice.CMBregione.Enabled = False
                    frmIndice.CMBregione.Text = dr.GetString(1)
                    frmIndice.TXBistat1.Text = dr.GetString(2)
                    frmIndice.TXBistat1.ReadOnly = True
                    frmIndice.CMBprovincia.DropDownStyle = ComboBoxStyle.DropDown
                    frmIndice.CMBprovincia.Enabled = False
                    frmIndice.CMBprovincia.Text = dr.GetString(3)
                    frmIndice.TXBistat2.Text = dr.GetString(4)
                    frmIndice.TXBistat2.ReadOnly = True
                    frmIndice.CMBcomune.DropDownStyle = ComboBoxStyle.DropDown
                    frmIndice.CMBcomune.Enabled = False
                    frmIndice.CMBcomune.Text = dr.GetString(5)
                    frmIndice.TXBistat3.Text = dr.GetString(6)
                    frmIndice.TXBistat3.ReadOnly = True
                    frmIndice.TXBsoggetto.Text = dr.GetString(7)
                    frmIndice.TXBufficio.Text = dr.GetString(8)
                    frmIndice.TXBresp.Text = dr.GetString(9)
                    frmIndice.TXBid_cle.Text = dr.GetString(10)
                    ' After the data is loaded the form is brought to front, and its printing,
                    ' panels and section buttons are enabled while BTTannulla is disabled.
                    frmIndice.Activate()
                    frmIndice.BTTstampa.Enabled = True
                    frmIndice.BTTannulla.Enabled = False
                    frmIndice.Panel1.Enabled = True
                    frmIndice.Panel2.Enabled = True
                    frmIndice.Panel3.Enabled = True
                    frmIndice.Panel4.Enabled = True
                    frmIndice.Panel5.Enabled = True
                    frmIndice.BTTes.Enabled = True
                    frmIndice.BTTae.Enabled = True
                    frmIndice.BTTac.Enabled = True
                    frmIndice.BTTas.Enabled = True
                    frmIndice.BTTus.Enabled = True
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Opens the chosen record's metadata, or warns when nothing is chosen.
    ''' </summary>
    Private Sub BTTmeta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTmeta.Click
        If TXBid_CLE.Text = "-" Then
            MessageBox.Show("Selezionare una CLE", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            apri_meta()
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Opens a new Metadati form and fills it from the Metadati rows whose id_metadato starts with
    ''' TXBid_CLE.
    ''' </summary>
    Private Sub apri_meta()
        Dim frmMetadati As New Metadati
        frmMetadati.Show()
        codice_CLE = TXBid_CLE.Text
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "SELECT * FROM Metadati WHERE id_metadato LIKE ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        ' Appending "%" turns LIKE into a prefix match, e.g. "X1" becomes "X1%" and matches "X1"
        ' and "X1_2"; with several matches the form ends up showing the last row read.
        cm.Parameters.AddWithValue("?", codice_CLE & "%")
        Dim dr As OleDbDataReader
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                dr = cm.ExecuteReader
                While dr.Read
                    frmMetadati.TXBid_meta.Enabled = False
                    ' Most fields are read by ordinal position in the Metadati table, so a change
                    ' in its column order changes what lands in each box.
                    frmMetadati.TXBid_meta.Text = dr(0).ToString
                    frmMetadati.TXBres.Text = dr(2).ToString
                    frmMetadati.TXBmail_res.Text = dr(3).ToString
                    frmMetadati.TXBsito_res.Text = dr(4).ToString
                    ' Mid keeps the first 10 characters of the date's text, e.g. "15/03/2020
                    ' 00:00:00" becomes "15/03/2020"; the result depends on the current culture's
                    ' date format.
                    frmMetadati.DTPdata_m.Text = Mid(dr("data_metadato").ToString, 1, 10)
                    frmMetadati.TXBpro.Text = dr(7).ToString
                    frmMetadati.TXBmail_pro.Text = dr(8).ToString
                    frmMetadati.TXBsito_pro.Text = dr(9).ToString
                    frmMetadati.DTPdata_d.Text = Mid(dr("data_dato").ToString, 1, 10)
                    frmMetadati.TXBdescr.Text = dr(12).ToString
                    frmMetadati.TXBpun.Text = dr(15).ToString
                    frmMetadati.TXBmail_pun.Text = dr(16).ToString
                    frmMetadati.TXBsito_pun.Text = dr(17).ToString
                    frmMetadati.CMBscala.DropDownStyle = ComboBoxStyle.DropDown
                    ' A stored 0 is the "not filled" placeholder used by meta_completa, so it is
                    ' shown as an empty box instead of as 0; the same rule applies to the extents
                    ' and precisione below.
                    If dr(24).ToString = "0" Then
                        frmMetadati.CMBscala.Text = ""
                    Else
                        frmMetadati.CMBscala.Text = dr(24).ToString
                    End If
                    If dr(26).ToString = "0" Then
                        frmMetadati.TXBovest.Text = ""
                    Else
                        frmMetadati.TXBovest.Text = dr(26).ToString
                    End If
                    If dr(27).ToString = "0" Then
                        frmMetadati.TXBest.Text = ""
                    Else
                        frmMetadati.TXBest.Text = dr(27).ToString
                    End If
                    If dr(28).ToString = "0" Then
                        frmMetadati.TXBsud.Text = ""
                    Else
                        frmMetadati.TXBsud.Text = dr(28).ToString
                    End If
                    If dr(29).ToString = "0" Then
                        frmMetadati.TXBnord.Text = ""
                    Else
                        frmMetadati.TXBnord.Text = dr(29).ToString
                    End If
                    If dr(37).ToString = "0" Then
                        frmMetadati.TXBprec.Text = ""
                    Else
                        frmMetadati.TXBprec.Text = dr(37).ToString
                    End If
                    frmMetadati.TXBgen.Text = dr(38).ToString
                    frmMetadati.Activate()
                    frmMetadati.BTTsalva.Enabled = True
                    frmMetadati.BTTannulla.Enabled = True
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Shows the default Importa_cle form without hiding this one; the menu item below does the
    ''' same.
    ''' </summary>
    Private Sub TSBimporta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSBimporta.Click

        Importa_cle.Show()
    End Sub
    Private Sub ImportaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportaToolStripMenuItem.Click
        Importa_cle.Show()
    End Sub
    ''' <summary>
    ''' Shows the default esporta_CLE_new form; the toolbar button below does the same.
    ''' </summary>
    Private Sub EsportaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsportaToolStripMenuItem.Click
        esporta_CLE_new.Show()
    End Sub
    Private Sub TSBesporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBesporta.Click
        esporta_CLE_new.Show()
    End Sub
    ''' <summary>
    ''' After confirmation, deletes the chosen record from Indice, then its scheda and Metadati
    ''' rows, then its print folder, and reloads the grid.
    ''' </summary>
    Private Sub BTTelimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTelimina.Click
        Dim percorso_folder As String
        If TXBid_CLE.Text = "-" Then
            MessageBox.Show("Selezionare una CLE", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            If MessageBox.Show("Eliminare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.OK Then
                ' elimina_CLE must run first because it copies TXBid_CLE into codice_CLE, which
                ' builds the folder path below. Each delete uses its own connection, so a failure
                ' in one is only reported and the others still run, followed by the success
                ' message.
                elimina_CLE()
                elimina_ES()
                elimina_AE()
                elimina_AC()
                elimina_AS()
                elimina_US()
                elimina_meta()
                ' For id "X1" the folder is the startup path plus \stampe\CLE_X1.
                percorso_folder = Application.StartupPath & "\stampe\" & "CLE_" & codice_CLE
                If System.IO.Directory.Exists(percorso_folder) = True Then
                    ' Passing True deletes the folder together with all files and subfolders
                    ' inside it.
                    System.IO.Directory.Delete(percorso_folder, True)
                End If
                MessageBox.Show("I dati selezionati sono stati eliminati correttamente", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
            ' The grid is reloaded even when the user cancels, since this call sits outside the
            ' confirmation branch.
            conta_schede()
        End If
    End Sub
    ''' <summary>
    ''' Deletes the single Indice row whose ID_CLE equals the chosen id, after storing that id in
    ''' codice_CLE.
    ''' </summary>
    Private Sub elimina_CLE()
        codice_CLE = TXBid_CLE.Text
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "DELETE FROM Indice WHERE ID_CLE = ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        cm.Parameters.AddWithValue("?", codice_CLE)
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                cm.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Deletes every scheda_ES row whose ID_ES starts with the chosen id; the prefix match also
    ''' takes any id that merely begins with the same characters.
    ''' </summary>
    Private Sub elimina_ES()
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "DELETE FROM scheda_ES WHERE ID_ES LIKE ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        cm.Parameters.AddWithValue("?", TXBid_CLE.Text & "%")
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                cm.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Same prefix delete as elimina_ES, applied to scheda_AE keyed by ID_AE.
    ''' </summary>
    Private Sub elimina_AE()
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "DELETE FROM scheda_AE WHERE ID_AE LIKE ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        cm.Parameters.AddWithValue("?", TXBid_CLE.Text & "%")
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                cm.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Same prefix delete as elimina_ES, applied to scheda_AC keyed by ID_AC.
    ''' </summary>
    Private Sub elimina_AC()
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "DELETE FROM scheda_AC WHERE ID_AC LIKE ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        cm.Parameters.AddWithValue("?", TXBid_CLE.Text & "%")
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                cm.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Same prefix delete as elimina_ES, applied to scheda_AS keyed by ID_AS.
    ''' </summary>
    Private Sub elimina_AS()
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "DELETE FROM scheda_AS WHERE ID_AS LIKE ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        cm.Parameters.AddWithValue("?", TXBid_CLE.Text & "%")
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                cm.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Same prefix delete as elimina_ES, applied to scheda_US keyed by ID_US.
    ''' </summary>
    Private Sub elimina_US()
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "DELETE FROM scheda_US WHERE ID_US LIKE ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        cm.Parameters.AddWithValue("?", TXBid_CLE.Text & "%")
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                cm.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Deletes the Metadati rows matched by the same prefix pattern that compila and apri_meta use
    ''' to link metadata to a record.
    ''' </summary>
    Private Sub elimina_meta()
        Dim codice_Str_conn As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        Dim stringaConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & codice_Str_conn & "Persist Security Info=False"
        sSQL1 = "DELETE FROM Metadati WHERE id_metadato LIKE ?"
        Dim conn As New OleDbConnection(stringaConn)
        Dim cm As New OleDbCommand(sSQL1, conn)
        cm.Parameters.AddWithValue("?", TXBid_CLE.Text & "%")
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                cm.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        conn.Close()
    End Sub
    ''' <summary>
    ''' Each click creates and shows a new startup form, so repeated clicks open separate windows;
    ''' TSBinfo_Click does the same.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim frmInfo As New startup
        frmInfo.Show()
    End Sub
    Private Sub TSBinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBinfo.Click
        Dim frmInfo As New startup
        frmInfo.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        aprimanuale()
    End Sub

    Private Sub TSBmanualeCLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBmanualeCLE.Click
        aprimanuale()
    End Sub
    ''' <summary>
    ''' Opens Manuale.pdf from the startup folder in the PDF viewer named by FileName, launched
    ''' through the shell.
    ''' </summary>
    Private Sub aprimanuale()
        Dim myProcess As New Process
        With myProcess.StartInfo
            ' The path is wrapped in double quotes so a startup folder containing spaces reaches
            ' the viewer as one argument.
            .Arguments = """" & Application.StartupPath & "\Manuale.pdf"""
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .FileName = "AcroRd32.exe"
        End With
        ' Close and Dispose release only this Process object's handle; the launched viewer keeps
        ' running.
        myProcess.Start()
        myProcess.Close()
        myProcess.Dispose()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        apristruzioni()
    End Sub

    Private Sub TSBistruzioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBistruzioni.Click
        apristruzioni()
    End Sub
    ''' <summary>
    ''' Opens Istruzioni.pdf the same way aprimanuale opens the manual.
    ''' </summary>
    Private Sub apristruzioni()
        Dim myProcess As New Process
        With myProcess.StartInfo
            .Arguments = """" & Application.StartupPath & "\Istruzioni.pdf"""
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .FileName = "AcroRd32.exe"
        End With
        myProcess.Start()
        myProcess.Close()
        myProcess.Dispose()
    End Sub

    Private Sub TSBstampe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBstampe.Click
        apri_stampa()
    End Sub
    Private Sub TSMstampe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMstampe.Click
        apri_stampa()
    End Sub
    ''' <summary>
    ''' Opens the stampe folder in the shell, creating it first when it does not exist, so
    ''' Process.Start is always given a directory that exists.
    ''' </summary>
    Private Sub apri_stampa()
        Dim path As String = Application.StartupPath & "\stampe"
        If System.IO.Directory.Exists(path) = "True" Then
            System.Diagnostics.Process.Start(path)
        Else
            System.IO.Directory.CreateDirectory(path)
            System.Diagnostics.Process.Start(path)
        End If
    End Sub

    ''' <summary>
    ''' Shows the main form again whenever this form closes.
    ''' </summary>
    Private Sub Cle_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        main.Show()
    End Sub

End Class
