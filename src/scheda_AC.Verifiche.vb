' Validates, saves and prints the record shown on the scheda_AC form. riempivuoti starts a chain
' of checks: it fills blank numeric boxes with zero, and each check then marks missing or zero
' entries in yellow before calling the next. The chain ends in evidenzia, which writes "ok" or
' "ko" into TXBcheck. modifica_2 reads every field, including that status, and updates the
' matching scheda_AC row in the Access database in the application folder, using salvata to report
' success. The print button makes sure a per-ID archive folder exists, calls STAMPAPDF and opens
' the file named by sfilestr.
Imports System.Drawing.Printing
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Partial Public Class scheda_AC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the form's current values over the database row whose ID_AC equals TXBid_ac.Text, and
    ''' sets salvata to True only when the update runs without an exception.
    ''' </summary>
    Private Sub modifica_2()

        ' The control texts are converted implicitly. An empty or non-numeric box makes an Integer
        ' assignment below throw before any SQL is built, and riempivuoti avoids this for empty
        ' boxes by putting "0" in them.
        Dim data_ins As Date = DTPdata.Text
        Dim regione As String = CMBregione.Text
        Dim prov_istat1 As String = TXBistat1.Text
        Dim provincia As String = CMBprovincia.Text
        Dim prov_istat2 As String = TXBistat2.Text
        Dim comune As String = CMBcomune.Text
        Dim comu_istat1 As String = TXBistat3.Text
        Dim localita As String = CMBlocalità.Text
        Dim loc_istat1 As String = TXBistat4.Text
        Dim ID_infra As String = TXBid_infra.Text
        ' CheckState converts to 0 when unchecked, 1 when checked and 2 when indeterminate, and
        ' that number is the value stored in the strade, ubic, inst and frana columns.
        Dim st As Integer = CKBstrade1.CheckState
        Dim sc As Integer = CKBstrade2.CheckState
        Dim sd As Integer = CKBstrade3.CheckState
        Dim se As Integer = CKBstrade4.CheckState
        Dim sf As Integer = CKBstrade5.CheckState
        Dim special As Integer = CKBstrade6.CheckState

        Dim larg_max As Integer = TXBlar_max.Text
        Dim larg_min As Integer = TXBlar_min.Text
        Dim [long] As Integer = TXBlungh.Text
        Dim long_vuo As Integer = TXBlungh_2.Text

        Dim n_aggregazione As Integer = TXBn_aggreg.Text
        Dim n_manufatti As Integer = TXBn_manuf.Text

        Dim ferro As Integer = TXBelem_1.Text
        Dim pontat As Integer = TXBelem_2.Text
        Dim tunnel As Integer = TXBelem_3.Text
        Dim pons As Integer = TXBelem_4.Text
        Dim muri As Integer = TXBelem_5.Text
        Dim pendenza As Integer = TXBpendenza.Text

        Dim ubic_sotto As Integer = CKBubi_1.CheckState
        Dim ubic_sopra As Integer = CKBubi_2.CheckState

        Dim inst_fran As Integer = CKBinst_1.CheckState
        Dim inst_liq As Integer = CKBinst_2.CheckState
        Dim inst_fag As Integer = CKBinst_3.CheckState
        Dim inst_cedim As Integer = CKBinst_4.CheckState
        Dim inst_cav As Integer = CKBinst_5.CheckState

        Dim frana_AC As Integer = CKBlocal_1.CheckState
        Dim frana_mon As Integer = CKBlocal_2.CheckState
        Dim frana_val As Integer = CKBlocal_3.CheckState

        ' ID_AC_m becomes the new ID_AC value while the WHERE clause matches the current TXBid_ac
        ' value, so the same statement can change a record's key.
        Dim ID_AC_m As String = TXBid_ac_m.Text
        Dim test As String = TXBcheck.Text

        Dim sConnection As String
        Dim sProvider As String
        Dim percorso As String
        ' The database file CLE_db.MDB is expected next to the executable and is opened through
        ' the Jet 4.0 OLE DB provider.
        percorso = "data source=" + Application.StartupPath + "\CLE_db.MDB;"
        sProvider = "Provider=Microsoft.Jet.OLEDB.4.0;"
        sConnection = sProvider + percorso + "Persist Security Info=False"
        ' Text values are quoted with every apostrophe doubled so that names such as località with
        ' an apostrophe stay valid SQL, and most are trimmed. tipo, pavimentazione, ostacoli,
        ' morfologia, zona, falda, acque, pai and alluvio are class fields that are concatenated
        ' as they are. The date goes in as text in the current culture's format.
        sSQL1 = "UPDATE scheda_AC SET data_ac = '" & data_ins & "', regione = '" & Trim(Replace(regione, "'", "''")) & "',cod_reg = '" & Replace(prov_istat1, "'", "''") & "', provincia = '" & Trim(Replace(provincia, "'", "''")) & "', cod_prov = '" & Replace(prov_istat2, "'", "''") & "', comune = '" & Trim(Replace(comune, "'", "''")) & "', cod_com = '" & Replace(comu_istat1, "'", "''") & "', località = '" & Trim(Replace(localita, "'", "''")) & "', cod_local = '" & Replace(loc_istat1, "'", "''") & "', tipo_infra = '" & tipo & "', ID_infra = '" & Replace(ID_infra, "'", "''") & "', strade_a = '" & st & "', strade_b = '" & sc & "', strade_c = '" & sd & "', strade_d = '" & se & "', strade_e = '" & sf & "', strade_f = '" & special & "', largh_max = '" & larg_max & "', largh_min = '" & larg_min & "', lungh = '" & [long] & "', lungh_vuo = '" & long_vuo & "', pav_per = '" & pavimentazione & "', ost_disc = '" & ostacoli & "', n_aggreg = '" & n_aggregazione & "', n_manuf = '" & n_manufatti & "', el_ferrov = '" & ferro & "', el_pont = '" & pontat & "', el_tunn = '" & tunnel & "', el_pont_at = '" & pons & "', el_muri = '" & muri & "', pendenza = '" & pendenza & "', morf = '" & morfologia & "', ubic_sotto = '" & ubic_sotto & "', ubic_sopra = '" & ubic_sopra & "', zona_ms = '" & zona & "', inst_fran = '" & inst_fran & "', inst_liq = '" & inst_liq & "', inst_fag = '" & inst_fag & "', inst_ced = '" & inst_cedim & "', inst_cav = '" & inst_cav & "', frana_AC = '" & frana_AC & "', frana_mon = '" & frana_mon & "', frana_val = '" & frana_val & "', falda = '" & falda & "', acq_sup = '" & acque & "', pai = '" & pai & "', alluvio = '" & alluvio & "', ID_AC = '" & Replace(ID_AC_m, "'", "''") & "', test = '" & Replace(test, "'", "''") & "' WHERE ID_AC = '" & Replace(TXBid_ac.Text, "'", "''") & "'"
        Dim con As New OleDb.OleDbConnection(sConnection)
        Dim Command As New OleDb.OleDbCommand(sSQL1, con)
        ' salvata is reset first, so a failed open or execute leaves it False.
        salvata = False
        Try
            con.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' If the open failed, the error has already been shown and the update is skipped.
        If con.State = ConnectionState.Open Then
            Try
                Command.ExecuteNonQuery()
                salvata = True
            Catch ex2 As Exception
                MessageBox.Show(ex2.Message)
            End Try
        End If
        con.Close()
    End Sub

    ''' <summary>
    ''' Runs before the checks so that each numeric box holds a number. A blank entry counts as
    ''' zero, and the checks that follow flag those zeros.
    ''' </summary>
    Private Sub riempivuoti()

        If TXBlar_max.Text = "" Then
            TXBlar_max.Text = "0"
        End If

        If TXBlar_min.Text = "" Then
            TXBlar_min.Text = "0"
        End If

        If TXBlungh.Text = "" Then
            TXBlungh.Text = "0"
        End If

        If TXBlungh_2.Text = "" Then
            TXBlungh_2.Text = "0"
        End If

        If TXBn_aggreg.Text = "" Then
            TXBn_aggreg.Text = "0"
        End If

        If TXBn_manuf.Text = "" Then
            TXBn_manuf.Text = "0"
        End If

        If TXBelem_1.Text = "" Then
            TXBelem_1.Text = "0"
        End If

        If TXBelem_2.Text = "" Then
            TXBelem_2.Text = "0"
        End If

        If TXBelem_3.Text = "" Then
            TXBelem_3.Text = "0"
        End If

        If TXBelem_4.Text = "" Then
            TXBelem_4.Text = "0"
        End If

        If TXBelem_5.Text = "" Then
            TXBelem_5.Text = "0"
        End If

        If TXBpendenza.Text = "" Then
            TXBpendenza.Text = "0"
        End If
        controllo_max()
    End Sub

    ''' <summary>
    ''' Marks each width that is zero. For example, max 5 and min 0 colors only TXBlar_min, and 0
    ''' and 0 colors both boxes. The Integer values are compared with "0" through implicit
    ''' conversion.
    ''' </summary>
    Private Sub controllo_max()
        Dim maxstr As Integer = TXBlar_max.Text
        Dim minstr As Integer = TXBlar_min.Text

        If maxstr = "0" And minstr = "0" Then
            TXBlar_max.BackColor = Color.Yellow
            TXBlar_min.BackColor = Color.Yellow
        Else
            If minstr = "0" Then
                TXBlar_min.BackColor = Color.Yellow
            Else
                If maxstr = "0" Then
                    TXBlar_max.BackColor = Color.Yellow
                End If
            End If
        End If

        controllo_lungh()
    End Sub

    Private Sub controllo_lungh()
        Dim lunghezza As Integer = TXBlungh.Text

        If lunghezza = "0" Then
            TXBlungh.BackColor = Color.Yellow
        Else
        End If

        pav_per()
    End Sub

    ''' <summary>
    ''' Each radio group (paving, obstacles, morphology, groundwater, surface water) is flagged on
    ''' its label when none of its options is selected.
    ''' </summary>
    Private Sub pav_per()

        If RBTpav_1.Checked = False And RBTpav_2.Checked = False And RBTpav_3.Checked = False And RBTpav_4.Checked = False Then
            LBLpav_per.BackColor = Color.Yellow
        Else
        End If

        ost_dis()
    End Sub

    Private Sub ost_dis()

        If RBTostacoli_1.Checked = False And RBTostacoli_2.Checked = False And RBTostacoli_3.Checked = False And RBTostacoli_4.Checked = False Then
            LBLost_dis.BackColor = Color.Yellow
        Else
        End If

        morf()
    End Sub

    Private Sub morf()
        If RBTmorf_1.Checked = False And RBTmorf_2.Checked = False And RBTmorf_3.Checked = False Then
            LBLmorf.BackColor = Color.Yellow
        Else
        End If

        tipo_inst()
    End Sub

    ''' <summary>
    ''' The instability types are required only when RBTzona_3 is selected; for other zones this
    ''' check marks nothing.
    ''' </summary>
    Private Sub tipo_inst()
        If RBTzona_3.Checked = True Then
            If CKBinst_1.Checked = False And CKBinst_2.Checked = False And CKBinst_3.Checked = False And CKBinst_4.Checked = False And CKBinst_5.Checked = False Then
                LBLtip.BackColor = Color.Yellow
            Else

            End If
        Else

        End If
        fal()
    End Sub

    Private Sub fal()
        If RBTfalda_1.Checked = False And RBTfalda_2.Checked = False And RBTfalda_3.Checked = False Then
            LBLfal.BackColor = Color.Yellow
        Else

        End If
        acq()
    End Sub

    Private Sub acq()
        If RBTacque_1.Checked = False And RBTacque_2.Checked = False And RBTacque_3.Checked = False Then
            LBLacq.BackColor = Color.Yellow
        Else

        End If
        evidenzia()
    End Sub

    ''' <summary>
    ''' The checks only ever set yellow and never clear it, so this test reflects whatever colors
    ''' the controls hold when it runs. Its "ok"/"ko" result is what modifica_2 saves in the test
    ''' column.
    ''' </summary>
    Private Sub evidenzia()
        If TXBlar_max.BackColor = Color.Yellow Or TXBlar_min.BackColor = Color.Yellow Or TXBlungh.BackColor = Color.Yellow Or TXBlungh_2.BackColor = Color.Yellow Or LBLpav_per.BackColor = Color.Yellow Or LBLost_dis.BackColor = Color.Yellow Or LBLmorf.BackColor = Color.Yellow Or LBLtip.BackColor = Color.Yellow Or LBLfal.BackColor = Color.Yellow Or LBLacq.BackColor = Color.Yellow Then
            TXBcheck.Text = "ko"
        Else
            TXBcheck.Text = "ok"
        End If
    End Sub

    ''' <summary>
    ''' Disabling the button after printing prevents a second PDF from being generated for the same
    ''' click session.
    ''' </summary>
    Private Sub BTTstampa_Click(sender As Object, e As EventArgs) Handles BTTstampa.Click
        invia_stampa()
        ' Process.Start with a file path opens it in the application the operating system
        ' associates with that file type.
        System.Diagnostics.Process.Start(sfilestr)
        BTTstampa.Enabled = False
    End Sub

    Private Sub invia_stampa()
        Dim doc As New iTextSharp.text.Document
        Dim startupPath As String
        startupPath = Application.StartupPath + "\"

        ' Directory.Exists returns a Boolean that is compared with "True" through conversion.
        ' Substring(0, 6) takes the first six characters of the ID to name the folder and throws
        ' if the ID is shorter than six characters.
        If IO.Directory.Exists(startupPath + "stampe\CLE_" & TXBid_ac.Text.Substring(0, 6) + "\archivio_AC") = "True" Then
            STAMPAPDF()
        Else
            ' CreateDirectory also creates any missing parent folders (stampe and CLE_...), so
            ' STAMPAPDF runs in both branches with the archive folder present.
            System.IO.Directory.CreateDirectory(startupPath + "stampe\CLE_" & TXBid_ac.Text.Substring(0, 6) + "\archivio_AC")
            STAMPAPDF()
        End If
    End Sub

End Class
