Imports System.Data.OleDb

Partial Public Class Importa_cle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connection to the source file, built by metadati and opened by seleTAB; importa_metadati
    ''' declares a local variable with the same name for the local database, so that method never
    ''' touches this field.
    ''' </summary>
    Public connDBnew As OleDbConnection
    ''' <summary>
    ''' Holds the reader that seleTAB opens on connDBnew just before it calls importa_metadati.
    ''' </summary>
    Public myobjreader As OleDbDataReader
    ''' <summary>
    ''' Full path of the source Access file; metadati and importa_metadati both use it as the data
    ''' source in their connection strings.
    ''' </summary>
    Friend WithEvents TXBfile As System.Windows.Forms.TextBox
    Friend WithEvents DTGnew As System.Windows.Forms.DataGridView
    Friend WithEvents DTGres As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Staging grid: importa_metadati binds it to the source rows, and copia_metadati reads each
    ''' row back from it by column name and then clears its columns.
    ''' </summary>
    Friend WithEvents DTGappoggio As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Code prefix for id_metadato; with % appended it selects the rows that are read, deleted and
    ''' replaced, and with M1 appended it forms the id that crea_metadati inserts.
    ''' </summary>
    Friend WithEvents TXBcomune As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Points connDBnew at the file named in TXBfile and starts the import chain; the connection is
    ''' only created here and is opened by seleTAB.
    ''' </summary>
    Private Sub metadati()

        Dim constring As String
        Dim constring2 As String
        Dim myselectQuery As String

        constring2 = "data source=" & TXBfile.Text & ";"
        constring = "Provider=Microsoft.Jet.OLEDB.4.0;" & constring2 & "Persist Security Info=False"

        connDBnew = New OleDbConnection(constring)

        myselectQuery = "SELECT * FROM Metadati;"

        ' The Boolean result is not used, so a failed import shows only through the message boxes
        ' raised along the way.
        seleTAB(myselectQuery)

    End Sub

    '*****************************************************************************
    Private Function seleTAB(ByVal mysql As String) As Boolean
        ' Opens connDBnew if needed, then routes the work. When the query names Metadati and that
        ' table exists, it runs the query and calls importa_metadati; when the table is missing,
        ' it calls crea_metadati. Returns True only once the query has run, so the result stays
        ' False if the connection cannot open, the table is missing or ExecuteReader throws.
        Dim status As Boolean

        Dim cmdSelect As New OleDbCommand(mysql, connDBnew)
        Dim newad As DataTable
        ' Four-slot restriction array for GetSchema("Tables"). Catalog, schema and name stay
        ' Nothing so they match anything, and the fourth slot, TABLE_TYPE, is set to Table below
        ' so that views and system tables are left out.
        Dim myrestrict(3) As String
        Dim table_exist As Boolean
        Try
            ' Opens only when the connection is not already open, so a repeated call reuses the
            ' open connection.
            If connDBnew.State <> ConnectionState.Open Then
                connDBnew.Open()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Selezione DB")
        End Try
        ' Checked again because a failed Open above is only reported, not rethrown.
        If connDBnew.State = ConnectionState.Open Then

            newad = Nothing
            ' Starts True so that a query not naming Metadati runs without the schema check.
            table_exist = True
            myrestrict(3) = "Table"
            Try
                ' InStr returns the 1-based position of the text or 0, and any nonzero position
                ' converts to True.
                If InStr(mysql, "Metadati") Then 'metadati
                    table_exist = False
                    newad = connDBnew.GetSchema("Tables", myrestrict)
                    For i As Integer = 0 To newad.Rows.Count - 1
                        ' Column 2 of a Tables schema row is TABLE_NAME.
                        If newad.Rows.Item(i).Item(2).ToString = "Metadati" Then
                            table_exist = True
                        End If
                    Next
                End If
            Catch ex As Exception
                ' table_exist was already set to False before GetSchema, so a failed schema read
                ' sends the flow to crea_metadati.
                MessageBox.Show(ex.Message)
            End Try
            Try
                If table_exist Then
                    myobjreader = cmdSelect.ExecuteReader()
                    status = True

                    importa_metadati()

                Else
                    ' With no Metadati table in the source, the local rows for the code are
                    ' replaced by one bare record instead of being copied.
                    crea_metadati()
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        Return status


    End Function

    ''' <summary>
    ''' Loads the source file's records whose id starts with the code into DTGappoggio, then hands
    ''' off to copia_metadati.
    ''' </summary>
    Private Sub importa_metadati()
        Dim connDB As OleDbConnection
        ' Local variable that hides the field: here it opens CLE_db.MDB in the application folder,
        ' while connDB opens the file named in TXBfile.
        Dim connDBnew As OleDbConnection

        Dim adpt As OleDbDataAdapter
        Dim adptnew As OleDbDataAdapter
        Dim ds As DataSet
        Dim dsnew As DataSet
        Dim ds_new As DataTable
        Dim dv As DataView
        Dim id_metaCol As DataColumn

        Dim constring As String
        Dim constring2 As String
        Dim constr As String
        Dim constr2 As String
        Dim myselectQuery As String

        constring2 = "data source=" & TXBfile.Text & ";"
        constr2 = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        constring = "Provider=Microsoft.Jet.OLEDB.4.0;" & constring2 & "Persist Security Info=False"
        constr = "Provider=Microsoft.Jet.OLEDB.4.0;" & constr2 & "Persist Security Info=False"

        ' Jet binds ? parameters by position, so the names passed to AddWithValue only label them.
        ' For example, code A12 gives the pattern A12%, which matches A12M1 and also A120.
        myselectQuery = "SELECT * FROM Metadati WHERE id_metadato LIKE ?"

        connDBnew = New OleDbConnection(constr)
        connDB = New OleDbConnection(constring)
        adptnew = New OleDbDataAdapter(myselectQuery, connDBnew)
        adpt = New OleDbDataAdapter(myselectQuery, connDB)
        adptnew.SelectCommand.Parameters.AddWithValue("@id_metadato", TXBcomune.Text & "%")
        adpt.SelectCommand.Parameters.AddWithValue("@id_metadato", TXBcomune.Text & "%")

        dsnew = New DataSet("dati")
        ds = New DataSet("dati")
        Try
            ' Only the local connection is opened here; Fill opens the closed source connection by
            ' itself and closes it again afterwards.
            connDBnew.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' If CLE_db.MDB cannot be opened, nothing is read or copied, even when the source file is
        ' reachable.
        If connDBnew.State = ConnectionState.Open Then
            Try
                adptnew.Fill(dsnew, "dati")
                adpt.Fill(ds, "dati")
                connDBnew.Close()
                ' Only the source rows go on: copia_metadati deletes the local rows for the code
                ' and inserts these in their place.
                dsnew = ds

                ds_new = dsnew.Tables("dati")
                dv = ds_new.DefaultView
                id_metaCol = ds_new.Columns(2)
                ' Binding to the data set with DataMember dati makes the grid show the source
                ' table, whose column names copia_metadati relies on.
                DTGappoggio.DataSource = dsnew
                DTGappoggio.DataMember = "dati"
                DTGnew.ReadOnly = True

                Dim myrowCols = ds_new.Rows
                ' Only a source that was read replaces the local rows.
                copia_metadati()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Replaces the local rows for the code: one DELETE with the same LIKE pattern, then one INSERT
    ''' per DTGappoggio row covering all 39 columns, on a connection that is opened and closed
    ''' around each statement.
    ''' </summary>
    Private Sub copia_metadati()
        Dim constr2 As String
        Dim constr As String
        Dim id, liv_gerarch, respon, respo, respos As String ' stringhe contenenti i dati da modificare
        Dim prop_nome, prop_email, prop_sito, ruolo, tipo As String
        Dim cont_nome, cont_email, cont_sito As String
        Dim desc, keyw, keywi, limit, vincoloa, vincolof, vincolos, cate, form, form_dati As String
        Dim distribu, teleff, emai, site, url, funzion, genea As String
        Dim srs, scal As Object
        Dim datagi, datagire As Object

        Dim est, est1, sud, nord, precis As Object
        Dim cmdDelete As OleDbCommand
        Dim connnew As OleDbConnection
        Dim err As Exception
        Dim insertstr As String
        Dim cmdDeleteste As String

        'DATI TEMPORANEI-------------------------------------------------------------------------------------------------------------------------------
        constr2 = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        constr = "Provider=Microsoft.Jet.OLEDB.4.0;" & constr2 & "Persist Security Info=False"

        ' DELETE * is accepted by Jet SQL; it runs first so that the inserts below do not
        ' duplicate ids already stored for the code.
        cmdDeleteste = "DELETE * FROM Metadati WHERE id_metadato LIKE ?"
        connnew = New OleDbConnection(constr)
        cmdDelete = New OleDbCommand(cmdDeleteste, connnew)
        cmdDelete.Parameters.AddWithValue("@id_metadato", TXBcomune.Text & "%")
        Try
            connnew.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' A failed delete is only reported; the inserts below still run next to whatever rows were
        ' left.
        If connnew.State = ConnectionState.Open Then
            Try
                cmdDelete.ExecuteNonQuery()
            Catch err
                MessageBox.Show(err.Message)
            End Try
        End If
        connnew.Close()
        '----------------------------------------------------------------------------------------------------------------------------------------------------


        Dim conta_righe As Integer
        ' The loop copies what the grid holds, which importa_metadati bound to the source rows for
        ' the code.
        conta_righe = DTGappoggio.RowCount

        For i As Integer = 0 To conta_righe - 1

            ' Dates and numbers are taken as stored (an empty one stays NULL), text as formatted.
            id = DTGappoggio.Item("id_metadato", i).FormattedValue
            liv_gerarch = DTGappoggio.Item("liv_gerarchico", i).FormattedValue
            respo = DTGappoggio.Item("resp_metadato_nome", i).FormattedValue
            respon = DTGappoggio.Item("resp_metadato_email", i).FormattedValue
            respos = DTGappoggio.Item("resp_metadato_sito", i).FormattedValue

            datagi = DTGappoggio.Item("data_metadato", i).Value
            srs = DTGappoggio.Item("srs_dati", i).Value
            prop_nome = DTGappoggio.Item("proprieta_dato_nome", i).FormattedValue
            prop_email = DTGappoggio.Item("proprieta_dato_email", i).FormattedValue
            prop_sito = DTGappoggio.Item("proprieta_dato_sito", i).FormattedValue

            datagire = DTGappoggio.Item("data_dato", i).Value
            ruolo = DTGappoggio.Item("ruolo", i).FormattedValue
            desc = DTGappoggio.Item("desc_dato", i).FormattedValue
            form = DTGappoggio.Item("formato", i).FormattedValue
            tipo = DTGappoggio.Item("tipo_dato", i).FormattedValue
            cont_nome = DTGappoggio.Item("contatto_dato_nome", i).FormattedValue
            cont_email = DTGappoggio.Item("contatto_dato_email", i).FormattedValue
            cont_sito = DTGappoggio.Item("contatto_dato_sito", i).FormattedValue

            keyw = DTGappoggio.Item("keywords", i).FormattedValue
            keywi = DTGappoggio.Item("keywords_inspire", i).FormattedValue
            limit = DTGappoggio.Item("limitazione", i).FormattedValue
            vincoloa = DTGappoggio.Item("vincoli_accesso", i).FormattedValue
            vincolof = DTGappoggio.Item("vincoli_fruibilita", i).FormattedValue
            vincolos = DTGappoggio.Item("vincoli_sicurezza", i).FormattedValue
            scal = DTGappoggio.Item("scala", i).Value
            cate = DTGappoggio.Item("categoria_iso", i).FormattedValue
            est = DTGappoggio.Item("estensione_ovest", i).Value

            est1 = DTGappoggio.Item("estensione_est", i).Value
            sud = DTGappoggio.Item("estensione_sud", i).Value
            nord = DTGappoggio.Item("estensione_nord", i).Value
            form_dati = DTGappoggio.Item("formato_dati", i).FormattedValue
            distribu = DTGappoggio.Item("distributore_dato_nome", i).FormattedValue
            teleff = DTGappoggio.Item("distributore_dato_telefono", i).FormattedValue
            emai = DTGappoggio.Item("distributore_dato_email", i).FormattedValue
            site = DTGappoggio.Item("distributore_dato_sito", i).FormattedValue

            url = DTGappoggio.Item("url_accesso_dato", i).FormattedValue
            funzion = DTGappoggio.Item("funzione_accesso_dato", i).FormattedValue
            precis = DTGappoggio.Item("precisione", i).Value
            genea = DTGappoggio.Item("genealogia", i).FormattedValue

            ' The 39 placeholders map by position to the column list, and the parameters below are
            ' added in exactly that order; adding, removing or moving a column means changing the
            ' list, the placeholders and the parameters together.
            insertstr = "INSERT into Metadati (id_metadato, liv_gerarchico, resp_metadato_nome, resp_metadato_email, resp_metadato_sito, data_metadato, srs_dati, proprieta_dato_nome, proprieta_dato_email, proprieta_dato_sito, data_dato, ruolo, desc_dato, formato, tipo_dato, contatto_dato_nome, contatto_dato_email, contatto_dato_sito, keywords, keywords_inspire, limitazione, vincoli_accesso, vincoli_fruibilita, vincoli_sicurezza, scala, categoria_iso, estensione_ovest, estensione_est, estensione_sud, estensione_nord, formato_dati, distributore_dato_nome, distributore_dato_telefono, distributore_dato_email, distributore_dato_sito, url_accesso_dato, funzione_accesso_dato, precisione, genealogia) VALUES (" & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                "?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Dim cmdinsert As OleDbCommand = New OleDbCommand(insertstr, connnew)
            With cmdinsert.Parameters
                .AddWithValue("@id_metadato", id)
                .AddWithValue("@liv_gerarchico", liv_gerarch)
                ' Only the values wrapped in Trim lose leading and trailing spaces, such as the
                ' names, sites and descriptions; id_metadato and most emails, keywords and
                ' constraints are sent unchanged, while the contact email is trimmed.
                .AddWithValue("@resp_metadato_nome", Trim(respo))
                .AddWithValue("@resp_metadato_email", respon)
                .AddWithValue("@resp_metadato_sito", Trim(respos))
                ' The two dates get an explicit Date type, so a DBNull taken from an empty cell
                ' goes through as a typed NULL; the other object values use AddWithValue, which
                ' infers the type from the value itself.
                .Add("@data_metadato", OleDbType.Date).Value = datagi
                .AddWithValue("@srs_dati", srs)
                .AddWithValue("@proprieta_dato_nome", Trim(prop_nome))
                .AddWithValue("@proprieta_dato_email", prop_email)
                .AddWithValue("@proprieta_dato_sito", Trim(prop_sito))
                .Add("@data_dato", OleDbType.Date).Value = datagire
                .AddWithValue("@ruolo", Trim(ruolo))
                .AddWithValue("@desc_dato", Trim(desc))
                .AddWithValue("@formato", Trim(form))
                .AddWithValue("@tipo_dato", Trim(tipo))
                .AddWithValue("@contatto_dato_nome", Trim(cont_nome))
                .AddWithValue("@contatto_dato_email", Trim(cont_email))
                .AddWithValue("@contatto_dato_sito", Trim(cont_sito))
                .AddWithValue("@keywords", keyw)
                .AddWithValue("@keywords_inspire", keywi)
                .AddWithValue("@limitazione", limit)
                .AddWithValue("@vincoli_accesso", vincoloa)
                .AddWithValue("@vincoli_fruibilita", vincolof)
                .AddWithValue("@vincoli_sicurezza", vincolos)
                .AddWithValue("@scala", scal)
                .AddWithValue("@categoria_iso", Trim(cate))
                .AddWithValue("@estensione_ovest", est)
                .AddWithValue("@estensione_est", est1)
                .AddWithValue("@estensione_sud", sud)
                .AddWithValue("@estensione_nord", nord)
                .AddWithValue("@formato_dati", form_dati)
                .AddWithValue("@distributore_dato_nome", Trim(distribu))
                .AddWithValue("@distributore_dato_telefono", teleff)
                .AddWithValue("@distributore_dato_email", emai)
                .AddWithValue("@distributore_dato_sito", site)
                .AddWithValue("@url_accesso_dato", url)
                .AddWithValue("@funzione_accesso_dato", funzion)
                .AddWithValue("@precisione", precis)
                .AddWithValue("@genealogia", Trim(genea))
            End With
            Try
                ' Opened for each row and closed after it, so a row that fails is reported and
                ' skipped and the loop goes on with the next one.
                connnew.Open()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            If connnew.State = ConnectionState.Open Then
                Try
                    cmdinsert.ExecuteNonQuery()
                Catch err
                    MessageBox.Show(err.Message)
                End Try
            End If
            connnew.Close()

        Next i
        ' Both grids are left without columns when the copy ends; crea_metadati ends the same way.
        DTGappoggio.Columns.Clear()
        DTGres.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Runs when the source has no Metadati table: it removes the local rows for the code and
    ''' stores one row whose only value is the id, the code followed by M1, for example A12M1 for
    ''' A12.
    ''' </summary>
    Private Sub crea_metadati()
        Dim constr2 As String
        Dim constr As String
        Dim cmdDelete As OleDbCommand
        Dim connnew As OleDbConnection
        Dim cmdinsert As OleDbCommand
        Dim cmdDeleteste As String
        Dim insertstr As String
        Dim err As Exception

        'DATI TEMPORANEI-------------------------------------------------------------------------------------------------------------------------------
        constr2 = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        constr = "Provider=Microsoft.Jet.OLEDB.4.0;" & constr2 & "Persist Security Info=False"

        cmdDeleteste = "DELETE * FROM Metadati WHERE id_metadato LIKE ?"
        insertstr = "INSERT into Metadati (id_metadato) VALUES (?)"
        connnew = New OleDbConnection(constr)
        cmdDelete = New OleDbCommand(cmdDeleteste, connnew)
        cmdDelete.Parameters.AddWithValue("@id_metadato", TXBcomune.Text & "%")
        cmdinsert = New OleDbCommand(insertstr, connnew)
        cmdinsert.Parameters.AddWithValue("@id_metadato", TXBcomune.Text & "M1")
        Try
            connnew.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If connnew.State = ConnectionState.Open Then
            Try
                ' Both statements share one Try, so a failed delete also skips the insert.
                cmdDelete.ExecuteNonQuery()
                cmdinsert.ExecuteNonQuery()
            Catch err
                MessageBox.Show(err.Message)
            End Try
        End If
        connnew.Close()
        '----------------------------------------------------------------------------------------------------------------------------------------------------
        DTGappoggio.Columns.Clear()
        DTGres.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Closes this form and shows Cle; closing also raises FormClosing below, which shows Cle as
    ''' well.
    ''' </summary>
    Private Sub BTTchiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTchiudi.Click
        Me.Close()
        Cle.Show()
    End Sub

    Private Sub Importa_cle_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including the window's own close box, so Cle reappears whichever
        ' way this form is left.
        Cle.Show()
    End Sub

End Class
