Imports System.Data.OleDb
''' <summary>
''' The location cascade shared by the forms: region → province → comune from the table Comuni,
''' località from the table Località. Each form's SelectedIndexChanged handlers call these. And
''' scegli, with which the lists check a sheet's stored choices when they open it.
''' </summary>
Module Elenchi

    Private Function connessione() As OleDbConnection
        Return New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\CLE_db.MDB;Persist Security Info=False")
    End Function

    ''' <summary>Fills cmb with the first column of sSQL (values bound to its ? in order).</summary>
    Private Sub riempi(ByVal cmb As ComboBox, ByVal sSQL As String, ByVal ParamArray valori() As String)
        cmb.Items.Clear()
        Dim conn As OleDbConnection = connessione()
        Try
            conn.Open()
            Dim cmd As New OleDbCommand(sSQL, conn)
            For Each v As String In valori
                cmd.Parameters.AddWithValue("?", v)
            Next
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            While dr.Read
                cmb.Items.Add(dr.GetString(0))
            End While
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>The first value of the first row of sSQL, or "" when there is none.</summary>
    Private Function leggi(ByVal sSQL As String, ByVal ParamArray valori() As String) As String
        leggi = ""
        Dim conn As OleDbConnection = connessione()
        Try
            conn.Open()
            Dim cmd As New OleDbCommand(sSQL, conn)
            For Each v As String In valori
                cmd.Parameters.AddWithValue("?", v)
            Next
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            If dr.Read Then leggi = dr.GetString(0)
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
    End Function

    ''' <summary>Lists the regions in CMBregione (a new sheet or header calls it when it opens).</summary>
    Public Sub carica_regioni(ByVal CMBregione As ComboBox)
        riempi(CMBregione, "SELECT DISTINCT regione FROM Comuni ORDER BY regione")
    End Sub

    ''' <summary>
    ''' A region was chosen: its code into TXBistat1, its provinces into CMBprovincia, and the combos
    ''' and code boxes below it (sotto) emptied. A combo filled by an opener (no item chosen) is left
    ''' as it is.
    ''' </summary>
    Public Sub scelta_regione(ByVal CMBregione As ComboBox, ByVal TXBistat1 As TextBox, ByVal CMBprovincia As ComboBox, ByVal ParamArray sotto() As Control)
        If CMBregione.SelectedIndex < 0 Then Exit Sub
        TXBistat1.Text = leggi("SELECT cod_reg FROM Comuni WHERE regione = ?", CMBregione.Text)
        riempi(CMBprovincia, "SELECT DISTINCT provincia FROM Comuni WHERE regione = ? ORDER BY provincia", CMBregione.Text)
        svuota(sotto)
    End Sub

    ''' <summary>A province was chosen: its code into TXBistat2, its comuni into CMBcomune, the levels below it (sotto) emptied.</summary>
    Public Sub scelta_provincia(ByVal CMBprovincia As ComboBox, ByVal TXBistat2 As TextBox, ByVal CMBcomune As ComboBox, ByVal ParamArray sotto() As Control)
        If CMBprovincia.SelectedIndex < 0 Then Exit Sub
        TXBistat2.Text = leggi("SELECT cod_prov FROM Comuni WHERE provincia = ?", CMBprovincia.Text)
        riempi(CMBcomune, "SELECT comune FROM Comuni WHERE provincia = ? ORDER BY comune", CMBprovincia.Text)
        svuota(sotto)
    End Sub

    ''' <summary>
    ''' A comune was chosen: its code into TXBistat3 and, where the form has one, its località into
    ''' CMBlocalità, whose code TXBistat4 is emptied.
    ''' </summary>
    Public Sub scelta_comune(ByVal CMBcomune As ComboBox, ByVal TXBistat2 As TextBox, ByVal TXBistat3 As TextBox, Optional ByVal CMBlocalità As ComboBox = Nothing, Optional ByVal TXBistat4 As TextBox = Nothing)
        If CMBcomune.SelectedIndex < 0 Then Exit Sub
        TXBistat3.Text = leggi("SELECT cod_com FROM Comuni WHERE cod_prov = ? AND comune = ?", TXBistat2.Text, CMBcomune.Text)
        If CMBlocalità IsNot Nothing Then
            carica_località(CMBlocalità, TXBistat2.Text, TXBistat3.Text)
            TXBistat4.Text = ""
        End If
    End Sub

    ''' <summary>Empties the code boxes and the combos (their lists too) below a new choice.</summary>
    Private Sub svuota(ByVal controlli() As Control)
        For Each c As Control In controlli
            If TypeOf c Is ComboBox Then CType(c, ComboBox).Items.Clear()
            c.Text = ""
        Next
    End Sub

    ''' <summary>Lists the località of the comune cod_prov & cod_com in CMBlocalità.</summary>
    Public Sub carica_località(ByVal CMBlocalità As ComboBox, ByVal cod_prov As String, ByVal cod_com As String)
        riempi(CMBlocalità, "SELECT località FROM Località WHERE cod_prov = ? AND cod_com = ? ORDER BY località", cod_prov, cod_com)
    End Sub

    ''' <summary>A località was chosen: its code into TXBistat4.</summary>
    Public Sub scelta_località(ByVal CMBlocalità As ComboBox, ByVal TXBistat2 As TextBox, ByVal TXBistat3 As TextBox, ByVal TXBistat4 As TextBox)
        If CMBlocalità.SelectedIndex < 0 Then Exit Sub
        TXBistat4.Text = leggi("SELECT cod_local FROM Località WHERE cod_prov = ? AND cod_com = ? AND località = ?", TXBistat2.Text, TXBistat3.Text, CMBlocalità.Text)
    End Sub

    ''' <summary>
    ''' A new sheet takes the location of the current CLE (its Indice row): the combos show the CLE's
    ''' region, province and comune and the codes go into TXBistat1-3.
    ''' </summary>
    Public Sub luogo_CLE(ByVal ID_CLE As String, ByVal CMBregione As ComboBox, ByVal TXBistat1 As TextBox, ByVal CMBprovincia As ComboBox, ByVal TXBistat2 As TextBox, ByVal CMBcomune As ComboBox, ByVal TXBistat3 As TextBox)
        Dim conn As OleDbConnection = connessione()
        Try
            conn.Open()
            Dim cmd As New OleDbCommand("SELECT regione,cod_reg,provincia,cod_prov,comune,cod_com FROM Indice WHERE ID_CLE = ?", conn)
            cmd.Parameters.AddWithValue("?", ID_CLE)
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            If dr.Read Then
                carica_regioni(CMBregione)
                CMBregione.Text = dr.GetString(0)
                CMBprovincia.Text = dr.GetString(2)
                CMBcomune.Text = dr.GetString(4)
                TXBistat1.Text = dr.GetString(1)
                TXBistat2.Text = dr.GetString(3)
                TXBistat3.Text = dr.GetString(5)
            End If
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>valore 1..n checks the n-th button of the group; 0 (nothing chosen) leaves them all unchecked.</summary>
    Public Sub scegli(ByVal valore As Integer, ByVal ParamArray bottoni() As RadioButton)
        If valore >= 1 And valore <= bottoni.Length Then bottoni(valore - 1).Checked = True
    End Sub

End Module
