' Saves the form's record to a local Access database: compila inserts a new scheda_AC row and then
' calls invia_stampa, while modifica rewrites the row whose ID_AC equals the form's identifier.
' Both read every control, double the apostrophes in free text, build one SQL string by
' concatenation, open a Jet OLE DB connection to CLE_db.MDB in the executable's folder, and run
' the command. The salvata flag is set to False just before the connection opens and becomes True
' only after ExecuteNonQuery returns, so callers can test it afterwards. Errors from opening or
' executing are shown in a message box and are not rethrown.
Partial Public Class scheda_AC
    Inherits System.Windows.Forms.Form

    ''' <summary>True once compila, modifica or modifica_2 has written its row.</summary>
    Private salvata As Boolean

    ''' <summary>
    ''' Inserts one new scheda_AC row built from the current contents of the form. Values not
    ''' declared here, such as tipo, pavimentazione, zona or falda, are read as they stand when the
    ''' SQL text is built.
    ''' </summary>
    Private Sub compila()
        Dim distr As String
        Dim c_reg As String
        Dim prov As String
        Dim c_prov As String
        Dim comune As String
        Dim c_comune As String
        Dim ID_infr As String
        Dim l_max As Integer
        Dim l_min As Integer
        Dim lung As Integer
        Dim lung_v As Integer
        Dim distr_loc As String
        Dim c_local As String
        Dim strade_1 As Integer
        Dim strade_2 As Integer
        Dim strade_3 As Integer
        Dim strade_4 As Integer
        Dim strade_5 As Integer
        Dim strade_6 As Integer

        Dim naggreg As Integer
        Dim nmanuf As Integer

        Dim ferrov As Integer
        Dim ponti As Integer
        Dim tunn As Integer
        Dim ponti_at As Integer
        Dim muri As Integer

        Dim ubic_1 As Integer
        Dim ubic_2 As Integer

        Dim pendenza As Integer

        Dim liv_inst_1 As Integer
        Dim liv_inst_2 As Integer
        Dim liv_inst_3 As Integer
        Dim liv_inst_4 As Integer
        Dim liv_inst_5 As Integer

        Dim Lato As Integer
        Dim mont As Integer
        Dim Valle As Integer

        Dim ID_scheda As String
        Dim test As String

        Dim conn As OleDb.OleDbConnection
        Dim comm As OleDb.OleDbCommand
        Dim nome_db_loc As String
        Dim stringa_conn As String

        Dim data As Date

        ' The picker's displayed text is parsed with the current culture. The resulting Date is
        ' later turned back into text by string concatenation, also in the current culture.
        data = CDate(DTPdata.Text)
        ' Doubling each apostrophe keeps the value inside its single-quoted SQL literal, so
        ' Sant'Angelo is sent as Sant''Angelo. The TXBistat values are stored in the cod_*
        ' columns, while the combo texts go to regione, provincia, comune and località.
        distr = Replace(TXBistat1.Text, "'", "''")
        ' Combo texts are left raw here. They are trimmed and escaped later, inside the SQL
        ' expression.
        c_reg = CMBregione.Text
        prov = Replace(TXBistat2.Text, "'", "''")
        c_prov = CMBprovincia.Text
        comune = Replace(TXBistat3.Text, "'", "''")
        c_comune = CMBcomune.Text
        distr_loc = Replace(TXBistat4.Text, "'", "''")
        c_local = CMBlocalità.Text
        ID_infr = Replace(TXBid_infra.Text, "'", "''")


        ' A CheckState becomes 0 for Unchecked, 1 for Checked and 2 for Indeterminate. That number
        ' is what gets stored.
        strade_1 = CKBstrade1.CheckState
        strade_2 = CKBstrade2.CheckState
        strade_3 = CKBstrade3.CheckState
        strade_4 = CKBstrade4.CheckState
        strade_5 = CKBstrade5.CheckState
        strade_6 = CKBstrade6.CheckState

        ' CInt throws on empty or non-numeric text, and a tie in fractional text rounds to the
        ' even integer. A throw here happens before salvata is reset and before any connection
        ' exists, so the flag keeps its previous value and nothing is written.
        l_max = CInt(TXBlar_max.Text)
        l_min = CInt(TXBlar_min.Text)
        lung = CInt(TXBlungh.Text)
        lung_v = CInt(TXBlungh_2.Text)

        naggreg = CInt(TXBn_aggreg.Text)
        nmanuf = CInt(TXBn_manuf.Text)

        ferrov = CInt(TXBelem_1.Text)
        ponti = CInt(TXBelem_2.Text)
        tunn = CInt(TXBelem_3.Text)
        ponti_at = CInt(TXBelem_4.Text)
        muri = CInt(TXBelem_5.Text)

        pendenza = CInt(TXBpendenza.Text)

        ubic_1 = CKBubi_1.CheckState
        ubic_2 = CKBubi_2.CheckState

        liv_inst_1 = CKBinst_1.CheckState
        liv_inst_2 = CKBinst_2.CheckState
        liv_inst_3 = CKBinst_3.CheckState
        liv_inst_4 = CKBinst_4.CheckState
        liv_inst_5 = CKBinst_5.CheckState

        Lato = CKBlocal_1.CheckState
        mont = CKBlocal_2.CheckState
        Valle = CKBlocal_3.CheckState
        ' ID_scheda is the record key written to ID_AC. modifica also uses it to find the row to
        ' change.
        ID_scheda = Replace(TXBid_ac.Text, "'", "''")
        test = Replace(TXBcheck.Text, "'", "''")
        'LINK AL DATABASE
        nome_db_loc = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        ' The Jet 4.0 OLE DB provider can be loaded only by a 32-bit process. The database path
        ' depends on Application.StartupPath, so the .MDB must sit next to the executable.
        stringa_conn = "Provider=Microsoft.Jet.OLEDB.4.0;" & nome_db_loc & "Persist Security Info=False"

        'comando sql che verra eseguito
        sSQL1 = "INSERT into scheda_AC (data_ac,regione,cod_reg,provincia,cod_prov,comune,cod_com,località,cod_local,tipo_infra,ID_infra,strade_a,strade_b,strade_c,strade_d,strade_e,strade_f,largh_max,largh_min,lungh,lungh_vuo,pav_per,ost_disc,n_aggreg,n_manuf,el_ferrov,el_pont,el_tunn,el_pont_at,el_muri,pendenza,morf,ubic_sotto,ubic_sopra,zona_ms,inst_fran,inst_liq,inst_fag,inst_ced,inst_cav,frana_AC,frana_mon,frana_val,falda,acq_sup,pai,alluvio,ID_AC,test) " & _
            "SELECT '" & data & "','" & Trim(Replace(c_reg, "'", "''")) & "','" & distr & "','" & Trim(Replace(c_prov, "'", "''")) & "','" & prov & "','" & Trim(Replace(c_comune, "'", "''")) & "','" & comune & "','" & Trim(Replace(c_local, "'", "''")) & "','" & distr_loc & "','" & tipo & "','" & ID_infr & "','" & strade_1 & "','" & strade_2 & "','" & strade_3 & "','" & strade_4 & "','" & strade_5 & "','" & strade_6 & "','" & l_max & "','" & l_min & "','" & lung & "','" & lung_v & "','" & pavimentazione & "','" & ostacoli & "','" & naggreg & "','" & nmanuf & "','" & ferrov & "','" & ponti & "','" & tunn & "','" & ponti_at & "','" & muri & "','" & pendenza & "','" & morfologia & "','" & ubic_1 & "','" & ubic_2 & "','" & zona & "','" & liv_inst_1 & "','" & liv_inst_2 & "','" & liv_inst_3 & "','" & liv_inst_4 & "','" & liv_inst_5 & "','" & Lato & "','" & mont & "','" & Valle & "','" & falda & "','" & acque & "','" & pai & "','" & alluvio & "','" & ID_scheda & "','" & test & "'"

        'apro la connessione
        conn = New OleDb.OleDbConnection(stringa_conn)
        ' INSERT … SELECT with no FROM clause yields exactly one row in Jet. The column list and
        ' the value list must stay in the same order, item for item. Numbers are sent as quoted
        ' literals too, which leaves Jet to convert each one to its column type.
        comm = New OleDb.OleDbCommand(sSQL1, conn)

        ' Resetting the flag here means a failed Open or a failed execution both leave salvata
        ' False.
        salvata = False
        Try
            ' If Open fails, the message is shown and the connection stays Closed. The State check
            ' below then skips execution.
            conn.Open()
        Catch myerror As Exception
            MessageBox.Show(myerror.Message)
        End Try

        'se la connessione e' corretta allora eseguo il comando sql
        If conn.State = ConnectionState.Open Then
            Try
                ' A type mismatch or a duplicate key raises here. The message box reports it and
                ' salvata stays False.
                comm.ExecuteNonQuery()
                salvata = True
            Catch myerror As Exception
                MessageBox.Show(myerror.Message)
            End Try
        End If

        ' Close is called even when Open failed, which is allowed on a connection that is not
        ' open.
        conn.Close()
        ' invia_stampa runs whether or not the insert succeeded; salvata records which case
        ' happened.
        invia_stampa()
    End Sub
    ''' <summary>
    ''' Reads the form exactly as compila does, but issues an UPDATE on the row whose ID_AC matches
    ''' TXBid_ac. If no row matches, ExecuteNonQuery affects zero rows without raising, and salvata
    ''' still becomes True because the affected count is not examined. Unlike compila, it does not
    ''' call invia_stampa.
    ''' </summary>
    Private Sub modifica()
        Dim distr As String
        Dim c_reg As String
        Dim prov As String
        Dim c_prov As String
        Dim comune As String
        Dim c_comune As String
        Dim ID_infr As String
        Dim l_max As Integer
        Dim l_min As Integer
        Dim lung As Integer
        Dim lung_v As Integer
        Dim distr_loc As String
        Dim c_local As String
        Dim strade_1 As Integer
        Dim strade_2 As Integer
        Dim strade_3 As Integer
        Dim strade_4 As Integer
        Dim strade_5 As Integer
        Dim strade_6 As Integer

        Dim naggreg As Integer
        Dim nmanuf As Integer

        Dim ferrov As Integer
        Dim ponti As Integer
        Dim tunn As Integer
        Dim ponti_at As Integer
        Dim muri As Integer

        Dim ubic_1 As Integer
        Dim ubic_2 As Integer

        Dim pendenza As Integer

        Dim liv_inst_1 As Integer
        Dim liv_inst_2 As Integer
        Dim liv_inst_3 As Integer
        Dim liv_inst_4 As Integer
        Dim liv_inst_5 As Integer

        Dim Lato As Integer
        Dim mont As Integer
        Dim Valle As Integer

        Dim ID_scheda As String
        Dim test As String

        Dim conn As OleDb.OleDbConnection
        Dim comm As OleDb.OleDbCommand
        Dim nome_db_loc As String
        Dim stringa_conn As String

        Dim data As Date

        ' Same culture-dependent parse as in compila. Any CInt failure below also throws before
        ' salvata is touched.
        data = CDate(DTPdata.Text)
        distr = Replace(TXBistat1.Text, "'", "''")
        c_reg = CMBregione.Text
        prov = Replace(TXBistat2.Text, "'", "''")
        c_prov = CMBprovincia.Text
        comune = Replace(TXBistat3.Text, "'", "''")
        c_comune = CMBcomune.Text
        distr_loc = Replace(TXBistat4.Text, "'", "''")
        c_local = CMBlocalità.Text
        ID_infr = Replace(TXBid_infra.Text, "'", "''")

        ' Checkbox states are stored as 0, 1 or 2, matching what compila inserts, so both paths
        ' produce the same encoding.
        strade_1 = CKBstrade1.CheckState
        strade_2 = CKBstrade2.CheckState
        strade_3 = CKBstrade3.CheckState
        strade_4 = CKBstrade4.CheckState
        strade_5 = CKBstrade5.CheckState
        strade_6 = CKBstrade6.CheckState

        l_max = CInt(TXBlar_max.Text)
        l_min = CInt(TXBlar_min.Text)
        lung = CInt(TXBlungh.Text)
        lung_v = CInt(TXBlungh_2.Text)

        naggreg = CInt(TXBn_aggreg.Text)
        nmanuf = CInt(TXBn_manuf.Text)

        ferrov = CInt(TXBelem_1.Text)
        ponti = CInt(TXBelem_2.Text)
        tunn = CInt(TXBelem_3.Text)
        ponti_at = CInt(TXBelem_4.Text)
        muri = CInt(TXBelem_5.Text)

        pendenza = CInt(TXBpendenza.Text)

        ubic_1 = CKBubi_1.CheckState
        ubic_2 = CKBubi_2.CheckState

        liv_inst_1 = CKBinst_1.CheckState
        liv_inst_2 = CKBinst_2.CheckState
        liv_inst_3 = CKBinst_3.CheckState
        liv_inst_4 = CKBinst_4.CheckState
        liv_inst_5 = CKBinst_5.CheckState

        Lato = CKBlocal_1.CheckState
        mont = CKBlocal_2.CheckState
        Valle = CKBlocal_3.CheckState
        ' The same escaped value is written to ID_AC and used in the WHERE clause, so the key is
        ' rewritten with itself. Changing TXBid_ac to a new value therefore matches no existing
        ' row.
        ID_scheda = Replace(TXBid_ac.Text, "'", "''")
        test = Replace(TXBcheck.Text, "'", "''")

        'LINK AL DATABASE
        nome_db_loc = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        stringa_conn = "Provider=Microsoft.Jet.OLEDB.4.0;" & nome_db_loc & "Persist Security Info=False"

        'comando sql che verra eseguito
        sSQL1 = "UPDATE scheda_AC SET data_ac = '" & data & "', regione = '" & Trim(Replace(c_reg, "'", "''")) & "',cod_reg = '" & distr & "', provincia = '" & Trim(Replace(c_prov, "'", "''")) & "', cod_prov = '" & prov & "', comune = '" & Trim(Replace(c_comune, "'", "''")) & "', cod_com = '" & comune & "', località = '" & Trim(Replace(c_local, "'", "''")) & "', cod_local = '" & distr_loc & "', tipo_infra = '" & tipo & "', ID_infra = '" & ID_infr & "', strade_a = '" & strade_1 & "', strade_b = '" & strade_2 & "', strade_c = '" & strade_3 & "', strade_d = '" & strade_4 & "', strade_e = '" & strade_5 & "', strade_f = '" & strade_6 & "', largh_max = '" & l_max & "', largh_min = '" & l_min & "', lungh = '" & lung & "', lungh_vuo = '" & lung_v & "', pav_per = '" & pavimentazione & "', ost_disc = '" & ostacoli & "', n_aggreg = '" & naggreg & "', n_manuf = '" & nmanuf & "', el_ferrov = '" & ferrov & "', el_pont = '" & ponti & "', el_tunn = '" & tunn & "', el_pont_at = '" & ponti_at & "', el_muri = '" & muri & "', pendenza = '" & pendenza & "', morf = '" & morfologia & "', ubic_sotto = '" & ubic_1 & "', ubic_sopra = '" & ubic_2 & "', zona_ms = '" & zona & "', inst_fran = '" & liv_inst_1 & "', inst_liq = '" & liv_inst_2 & "', inst_fag = '" & liv_inst_3 & "', inst_ced = '" & liv_inst_4 & "', inst_cav = '" & liv_inst_5 & "', frana_AC = '" & Lato & "', frana_mon = '" & mont & "', frana_val = '" & Valle & "', falda = '" & falda & "', acq_sup = '" & acque & "', pai = '" & pai & "', alluvio = '" & alluvio & "', ID_AC = '" & ID_scheda & "', test = '" & test & "'  WHERE ID_AC = '" & ID_scheda & "'"
        'apro la connessione
        conn = New OleDb.OleDbConnection(stringa_conn)
        ' The command takes sSQL1 as it stands at this moment. Any later change to sSQL1 does not
        ' affect this command.
        comm = New OleDb.OleDbCommand(sSQL1, conn)

        ' The reset happens after every conversion has already succeeded, just as in compila.
        salvata = False
        Try
            conn.Open()
        Catch myerror As Exception
            MessageBox.Show(myerror.Message)
        End Try

        'se la connessione e' corretta allora eseguo il comando sql
        If conn.State = ConnectionState.Open Then
            Try
                comm.ExecuteNonQuery()
                salvata = True
            Catch myerror As Exception
                MessageBox.Show(myerror.Message)
            End Try
        End If

        ' The connection is closed on every path that reaches this point, whether or not Open or
        ' the UPDATE succeeded.
        conn.Close()

    End Sub

End Class
