' Loads one row of the scheda_ES table from the Access file CLE_db.MDB and copies it into a newly
' opened scheda_ES form, then closes this form. apri_ES reads the code typed in TXBcodice_ES, runs
' a parameterised SELECT, and walks the reader row by row. Each column is read by its position and
' written into a text box, combo box, check box or radio button on the new form. Numeric choice
' codes pick which radio button to check. The query text and the code used are left in the public
' fields sSQL1 and codice_ES, and the connection is closed before the form itself closes.
Imports System.Data.OleDb

Partial Public Class Edifici_strategici
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the last SELECT built by apri_ES; it is public, so other code can read the exact query
    ''' that filled the sheet.
    ''' </summary>
    Public sSQL1 As String
    ''' <summary>
    ''' The ID_ES value taken from TXBcodice_ES on the latest call; it stays set after this form
    ''' closes.
    ''' </summary>
    Public codice_ES As String

    ''' <summary>
    ''' Shows a new scheda_ES first and fills it afterwards, so the sheet is already on screen while
    ''' its controls are being set. Every read uses a fixed column position from sSQL1. Any
    ''' exception during reading, such as a null column read with GetString or a value too short for
    ''' Substring, jumps to the Catch, and the rest of the fields stay as the sheet left them.
    ''' Whatever happens, this form closes at the end, and the sheet stays open.
    ''' </summary>
    Private Sub apri_ES()
        Dim dbConnectionString As String
        Dim CeckEF As New scheda_ES

        ' Show is modeless, so execution carries on at once and the sheet outlives this form's
        ' Close at the end of the method.
        CeckEF.Show()
        codice_ES = TXBcodice_ES.Text

        Dim dbAccessConnPath As String
        ' The database file is expected next to the executable, in Application.StartupPath, not in
        ' the current working directory.
        dbAccessConnPath = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        ' Uses the Jet 4.0 OLE DB provider, so the running process must be able to load that
        ' provider for Open to succeed.
        dbConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & dbAccessConnPath & "Persist Security Info=False"

        ' The reader below addresses columns only by position, so index 0 is data_es, 10 is
        ' ID_aggr, 55 is ID_edif and 89 is test. Inserting, removing or reordering a name here
        ' shifts every later index and puts values into the wrong controls.
        sSQL1 = "SELECT data_es,regione,cod_reg,provincia,cod_prov,comune,cod_com,località,cod_local,sezione,ID_aggr,ID_unit,ID_area,ID_infra_a,ID_infra_b,ID_infra_c,ID_infra_d,indirizzo,civico,denom,isolato,posizio,fronte,spec,specialis,n_piani,n_interr,alt_piano,alt_totale,vol_unico,superf_m,strutt_ver,tipo_mur,cord_cat,pilastri,pilotis,sopraelev,danno,stato_man,pr_pubb,pr_priv,morf,ubic_sotto,ubic_sopra,zona_ms,inst_fran,inst_liq,inst_fag,inst_ced,inst_cav,frana_ar,frana_mon,frana_val,pai,alluvio,ID_edif,emerg_1,emerg_2,emerg_3,emerg_4,emerg_5,emerg_6,uso_orig,uso_att,anno_prog,anno_cost,esp_pers,esp_ore,esp_mes,interv,interv_ann,interv_1,interv_2,interv_3,interv_4,interv_5,interv_6,interv_7,evento_1,data_ev_1,tipo_1,evento_2,data_ev_2,tipo_2,evento_3,data_ev_3,tipo_3,verif_sism,ID_ES,test FROM scheda_ES WHERE ID_ES = ?"
        Dim dbConnection As OleDbConnection = New OleDbConnection(dbConnectionString)
        Dim cmd1 As OleDbCommand = New OleDbCommand(sSQL1, dbConnection)
        ' OleDb binds parameters by their order against the ? placeholders, not by name, so
        ' "@ID_ES" is only a label; the code text is passed as a string.
        cmd1.Parameters.AddWithValue("@ID_ES", codice_ES)
        Dim DR As OleDbDataReader

        'DESCRIZIONE
        Dim scelta_1, scelta_2 As Integer
        Dim scelta_3 As Integer
        Dim scelta_4 As Integer
        Dim scelta_5 As Integer
        Dim scelta_6 As Integer
        Dim scelta_7 As Integer
        Dim scelta_8 As Integer
        Dim scelta_9 As Integer
        Dim scelta_10 As Integer
        Dim scelta_11 As Integer
        Dim scelta_12 As Integer
        Dim scelta_13 As Integer

        ' If the connection fails to open, the error is shown and the State check below skips all
        ' reading, so the sheet stays open but empty.
        Try
            dbConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If dbConnection.State = ConnectionState.Open Then
            Try
                DR = cmd1.ExecuteReader
                ' Each matching row overwrites the same controls, so with several rows sharing one
                ' ID_ES the last one read wins. With no match, the loop body never runs.
                Do While (DR.Read())

                    CeckEF.DTPdata.Value = DR.GetDateTime(0)
                    ' DropDown style lets Text hold a value that may not be among the list items.
                    ' The combo is then disabled so the stored region cannot be changed, and the
                    ' matching code box just below is made read-only.
                    CeckEF.CMBregione.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBregione.Enabled = False
                    CeckEF.CMBregione.Text = DR.GetString(1)
                    CeckEF.TXBistat1.Text = DR.GetString(2)
                    CeckEF.TXBistat1.ReadOnly = True
                    CeckEF.CMBprovincia.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBprovincia.Enabled = False
                    CeckEF.CMBprovincia.Text = DR.GetString(3)
                    CeckEF.TXBistat2.Text = DR.GetString(4)
                    CeckEF.TXBistat2.ReadOnly = True
                    CeckEF.CMBcomune.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBcomune.Enabled = False
                    CeckEF.CMBcomune.Text = DR.GetString(5)
                    CeckEF.TXBistat3.Text = DR.GetString(6)
                    CeckEF.TXBistat3.ReadOnly = True
                    CeckEF.CMBlocalità.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBlocalità.Text = DR.GetString(7)
                    CeckEF.TXBistat4.Text = DR.GetString(8)
                    CeckEF.TXBsezione.Text = DR.GetString(9)

                    ' ID_aggr must be at least 12 characters long. For a value "ABCDEFGHIJ07", the
                    ' first box gets "ABCDEFGHIJ" and the second gets "07". Any characters past
                    ' the twelfth are not shown.
                    CeckEF.TXBid_aggreg.Text = DR.GetString(10).Substring(0, 10)
                    CeckEF.TXBid_aggreg_2.Text = DR.GetString(10).Substring(10, 2)

                    CeckEF.TXBid_unità.Text = DR.GetString(11)
                    CeckEF.TXBid_area.Text = DR.GetString(12)
                    CeckEF.TXBid_infra_a.Text = DR.GetString(13)
                    CeckEF.TXBid_infra_b.Text = DR.GetString(14)
                    CeckEF.TXBid_infra_c.Text = DR.GetString(15)
                    CeckEF.TXBid_infra_d.Text = DR.GetString(16)
                    CeckEF.TXBindirizzo.Text = DR.GetString(17)
                    CeckEF.TXBcivico.Text = DR.GetString(18)
                    CeckEF.TXBden.Text = DR.GetString(19)


                    ' The Integer is compared with the string labels numerically. The -1/0 pair
                    ' matches how VB converts True/False to Integer, so -1 checks the yes button
                    ' and 0 the no button. Any other value checks neither.
                    scelta_1 = DR.GetValue(20)
                    Select Case scelta_1
                        Case "-1"
                            ' The string "true" is converted to Boolean True. Checking one radio
                            ' button in a group unchecks its siblings.
                            CeckEF.RBTisolato_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTisolato_no.Checked = "true"
                    End Select

                    ' Codes 1 to 3 each select one button of the group, and any other value leaves
                    ' the group as the sheet set it.
                    scelta_2 = DR.GetValue(21)
                    Select Case scelta_2
                        Case "1"
                            CeckEF.RBTposizio_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTposizio_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTposizio_3.Checked = "true"
                    End Select

                    scelta_3 = DR.GetValue(22)
                    Select Case scelta_3
                        Case "-1"
                            CeckEF.RBTfronte_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTfronte_no.Checked = "true"
                    End Select

                    scelta_4 = DR.GetValue(23)
                    Select Case scelta_4
                        Case "-1"
                            CeckEF.RBTspec_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTspec_no.Checked = "true"
                    End Select

                    scelta_5 = DR.GetValue(24)
                    Select Case scelta_5
                        Case "1"
                            CeckEF.RBTspecialis_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTspecialis_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTspecialis_3.Checked = "true"
                        Case "4"
                            CeckEF.RBTspecialis_4.Checked = "true"
                    End Select

                    ' GetValue returns an Object, which is converted to text for the box.
                    CeckEF.TXBn_piani.Text = DR.GetValue(25)

                    scelta_6 = DR.GetValue(26)
                    Select Case scelta_6
                        Case "1"
                            CeckEF.RBTpiani_in_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTpiani_in_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTpiani_in_3.Checked = "true"
                        Case "4"
                            CeckEF.RBTpiani_in_4.Checked = "true"
                    End Select

                    scelta_7 = DR.GetValue(27)
                    Select Case scelta_7
                        Case "1"
                            CeckEF.RBTalt_piano_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTalt_piano_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTalt_piano_3.Checked = "true"
                        Case "4"
                            CeckEF.RBTalt_piano_4.Checked = "true"
                    End Select

                    CeckEF.TXBaltezza_tot.Text = DR.GetValue(28)

                    scelta_8 = DR.GetValue(29)
                    Select Case scelta_8
                        Case "-1"
                            CeckEF.RBTvolume_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTvolume_no.Checked = "true"
                    End Select

                    CeckEF.TXBsuperf.Text = DR.GetValue(30)

                    ' The wall-structure group has seven options, coded 1 to 7.
                    scelta_9 = DR.GetValue(31)
                    Select Case scelta_9
                        Case "1"
                            CeckEF.RBTstrutt_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTstrutt_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTstrutt_3.Checked = "true"
                        Case "4"
                            CeckEF.RBTstrutt_4.Checked = "true"
                        Case "5"
                            CeckEF.RBTstrutt_5.Checked = "true"
                        Case "6"
                            CeckEF.RBTstrutt_6.Checked = "true"
                        Case "7"
                            CeckEF.RBTstrutt_7.Checked = "true"
                    End Select

                    ' Here code 0 is handled explicitly and clears all three buttons, so no
                    ' masonry type appears selected. Codes 1 to 3 select one button.
                    scelta_10 = DR.GetValue(32)
                    Select Case scelta_10
                        Case "1"
                            CeckEF.RBTtipo_mur_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTtipo_mur_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTtipo_mur_3.Checked = "true"
                        Case "0"
                            CeckEF.RBTtipo_mur_1.Checked = "false"
                            CeckEF.RBTtipo_mur_2.Checked = "false"
                            CeckEF.RBTtipo_mur_3.Checked = "false"
                    End Select

                    scelta_11 = DR.GetValue(33)
                    Select Case scelta_11
                        Case "-1"
                            CeckEF.RBTcordoli_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTcordoli_no.Checked = "true"
                    End Select

                    scelta_12 = DR.GetValue(34)
                    Select Case scelta_12
                        Case "-1"
                            CeckEF.RBTpilastri_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTpilastri_no.Checked = "true"
                    End Select


                    scelta_13 = DR.GetValue(35)
                    Select Case scelta_13
                        Case "-1"
                            CeckEF.RBTpilotis_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTpilotis_no.Checked = "true"
                    End Select

                    Dim scelta_14, scelta_15 As Integer

                    scelta_14 = DR.GetValue(36)
                    Select Case scelta_14
                        Case "-1"
                            CeckEF.RBTsoprael_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTsoprael_no.Checked = "true"
                    End Select


                    scelta_15 = DR.GetValue(37)
                    Select Case scelta_15
                        Case "1"
                            CeckEF.RBTdanno_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTdanno_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTdanno_3.Checked = "true"
                        Case "4"
                            CeckEF.RBTdanno_4.Checked = "true"
                    End Select

                    Dim scelta_16, scelta_17, scelta_18 As Integer

                    scelta_16 = DR.GetValue(38)
                    Select Case scelta_16
                        Case "1"
                            CeckEF.RBTstato_man_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTstato_man_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTstato_man_3.Checked = "true"
                    End Select

                    ' Columns 39 and 40 are read with GetBoolean, so they must hold Boolean
                    ' values. A null there raises an exception and stops the filling at this
                    ' point.
                    CeckEF.CKBpubb.Checked = DR.GetBoolean(39)
                    CeckEF.CKBpriv.Checked = DR.GetBoolean(40)


                    scelta_17 = DR.GetValue(41)
                    Select Case scelta_17
                        Case "1"
                            CeckEF.RBTmorf_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTmorf_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTmorf_3.Checked = "true"
                    End Select

                    CeckEF.CKBubi_1.Checked = DR.GetBoolean(42)
                    CeckEF.CKBubi_2.Checked = DR.GetBoolean(43)


                    ' Only code 3 enables the five instability check boxes. For codes 1 and 2
                    ' their Enabled state is left as the sheet form has it, but their Checked
                    ' values are still loaded just below in every case.
                    scelta_18 = DR.GetValue(44)
                    Select Case scelta_18
                        Case "1"
                            CeckEF.RBTzona_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTzona_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTzona_3.Checked = "true"
                            CeckEF.CKBinst_1.Enabled = True
                            CeckEF.CKBinst_2.Enabled = True
                            CeckEF.CKBinst_3.Enabled = True
                            CeckEF.CKBinst_4.Enabled = True
                            CeckEF.CKBinst_5.Enabled = True
                    End Select

                    CeckEF.CKBinst_1.Checked = DR.GetBoolean(45)
                    CeckEF.CKBinst_2.Checked = DR.GetBoolean(46)
                    CeckEF.CKBinst_3.Checked = DR.GetBoolean(47)
                    CeckEF.CKBinst_4.Checked = DR.GetBoolean(48)
                    CeckEF.CKBinst_5.Checked = DR.GetBoolean(49)
                    CeckEF.CKBlocal_1.Checked = DR.GetBoolean(50)
                    CeckEF.CKBlocal_2.Checked = DR.GetBoolean(51)
                    CeckEF.CKBlocal_3.Checked = DR.GetBoolean(52)


                    Dim scelta_19, scelta_20 As Integer
                    Dim scelta_21 As String

                    scelta_19 = DR.GetValue(53)
                    Select Case scelta_19
                        Case "1"
                            CeckEF.RBTr_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTr_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTr_3.Checked = "true"
                        Case "4"
                            CeckEF.RBTr_4.Checked = "true"
                    End Select

                    scelta_20 = DR.GetValue(54)
                    Select Case scelta_20
                        Case "-1"
                            CeckEF.RBTalluvio_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTalluvio_no.Checked = "true"
                    End Select


                    ' ID_edif is a string code rather than a number. "001" to "003" select the
                    ' first three buttons, an empty string clears all four, and any other text
                    ' selects the fourth button and is also copied into TXBfun_4. For example,
                    ' "abc" checks RBTfun_4 and shows "abc".
                    scelta_21 = DR.GetString(55)
                    Select Case scelta_21
                        Case "001"
                            CeckEF.RBTfun_1.Checked = "true"
                        Case "002"
                            CeckEF.RBTfun_2.Checked = "true"
                        Case "003"
                            CeckEF.RBTfun_3.Checked = "true"
                        Case ""
                            CeckEF.RBTfun_1.Checked = "false"
                            CeckEF.RBTfun_2.Checked = "false"
                            CeckEF.RBTfun_3.Checked = "false"
                            CeckEF.RBTfun_4.Checked = "false"
                        Case Else
                            CeckEF.RBTfun_4.Checked = "true"
                            CeckEF.TXBfun_4.Text = DR.GetString(55)
                    End Select

                    CeckEF.CKBeme_1.Checked = DR.GetBoolean(56)
                    CeckEF.CKBeme_2.Checked = DR.GetBoolean(57)
                    CeckEF.CKBeme_3.Checked = DR.GetBoolean(58)
                    CeckEF.CKBeme_4.Checked = DR.GetBoolean(59)
                    CeckEF.CKBeme_5.Checked = DR.GetBoolean(60)
                    CeckEF.CKBeme_6.Checked = DR.GetBoolean(61)

                    ' Each usage combo is switched to DropDown so its Text can show the stored
                    ' wording even when it is not one of the list items.
                    CeckEF.CMBuso_1.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBuso_1.Text = DR.GetString(62)

                    CeckEF.CMBuso_2.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBuso_2.Text = DR.GetString(63)
                    CeckEF.TXBanno_p.Text = DR.GetString(64)
                    CeckEF.TXBanno_c.Text = DR.GetString(65)
                    CeckEF.TXBpersone.Text = DR.GetValue(66)
                    CeckEF.TXBore_g.Text = DR.GetValue(67)
                    CeckEF.TXBore_m.Text = DR.GetValue(68)

                    Dim scelga_23 As Integer

                    ' The same -1/0 yes/no decoding as the earlier groups, applied to interv.
                    scelga_23 = DR.GetValue(69)
                    Select Case scelga_23
                        Case "-1"
                            CeckEF.RBTinterv_sì.Checked = "true"
                        Case "0"
                            CeckEF.RBTinterv_no.Checked = "true"
                    End Select


                    CeckEF.TXBanno_int.Text = DR.GetString(70)
                    CeckEF.CKBinterv_1.Checked = DR.GetBoolean(71)
                    CeckEF.CKBinterv_2.Checked = DR.GetBoolean(72)
                    CeckEF.CKBinterv_3.Checked = DR.GetBoolean(73)
                    CeckEF.CKBinterv_4.Checked = DR.GetBoolean(74)
                    CeckEF.CKBinterv_5.Checked = DR.GetBoolean(75)
                    CeckEF.CKBinterv_6.Checked = DR.GetBoolean(76)
                    CeckEF.CKBinterv_7.Checked = DR.GetBoolean(77)
                    CeckEF.CMBevento_1.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBevento_1.Text = DR.GetString(78)
                    ' The event date is cut into fixed slices: characters 0-1, 3-4 and 6-9. The
                    ' characters at positions 2 and 5 are skipped as separators. For example,
                    ' "12-03-1999" gives "12", "03" and "1999". A string shorter than 10
                    ' characters throws, which ends the filling here.
                    CeckEF.TXBdata_a1.Text = DR.GetString(79).Substring(0, 2)
                    CeckEF.TXBdata_a2.Text = DR.GetString(79).Substring(3, 2)
                    CeckEF.TXBdata_a3.Text = DR.GetString(79).Substring(6, 4)

                    CeckEF.CMBtipo_1.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBtipo_1.Text = DR.GetString(80)
                    CeckEF.CMBevento_2.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBevento_2.Text = DR.GetString(81)
                    ' Second event date, split with the same 2/2/4 layout as the first.
                    CeckEF.TXBdata_b1.Text = DR.GetString(82).Substring(0, 2)
                    CeckEF.TXBdata_b2.Text = DR.GetString(82).Substring(3, 2)
                    CeckEF.TXBdata_b3.Text = DR.GetString(82).Substring(6, 4)

                    CeckEF.CMBtipo_2.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBtipo_2.Text = DR.GetString(83)
                    CeckEF.CMBevento_3.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBevento_3.Text = DR.GetString(84)
                    ' Third event date, split with the same 2/2/4 layout.
                    CeckEF.TXBdata_c1.Text = DR.GetString(85).Substring(0, 2)
                    CeckEF.TXBdata_c2.Text = DR.GetString(85).Substring(3, 2)
                    CeckEF.TXBdata_c3.Text = DR.GetString(85).Substring(6, 4)

                    CeckEF.CMBtipo_3.DropDownStyle = ComboBoxStyle.DropDown
                    CeckEF.CMBtipo_3.Text = DR.GetString(86)


                    Dim scelta_32 As Integer
                    ' The verification outcome uses codes 1 to 3, and any other value leaves all
                    ' three buttons unchecked.
                    scelta_32 = DR.GetValue(87)
                    Select Case scelta_32
                        Case "1"
                            CeckEF.RBTverif_1.Checked = "true"
                        Case "2"
                            CeckEF.RBTverif_2.Checked = "true"
                        Case "3"
                            CeckEF.RBTverif_3.Checked = "true"
                    End Select


                    CeckEF.TXBid_es.Text = DR.GetString(88)
                    CeckEF.TXBcheck.Text = DR.GetString(89)
                    ' The print button is disabled on a sheet opened this way, so a loaded record
                    ' cannot be printed from it.
                    CeckEF.BTTstampa.Enabled = False

                Loop
            Catch ex As Exception
                ' Reports the first failure during reading. Fields after the failing column keep
                ' whatever the sheet set, and the fields before it keep the values already
                ' written.
                MessageBox.Show(ex.Message)
            End Try

        End If
        ' Runs on every path, including when Open failed. Closing a connection that never opened
        ' does nothing, so no check is needed here.
        dbConnection.Close()
        ' Closes this search form once the sheet has been filled or an error reported. The sheet,
        ' shown modelessly, stays open on its own.
        Me.Close()

    End Sub

End Class
