' Event handlers behind the scheda_AE form's controls. Radio-button groups write a coded string
' into form-level fields (infra_acq, infra_ele, infra_fog, morfologia, zona, falda, acque, pai,
' alluvio) and most of them clear the highlight on the group's label. Text-box handlers allow only
' digits while typing, swap an empty value for "0", pad identifiers to ten characters and flag
' repeated infrastructure identifiers in yellow. Background colours act as shared error flags: the
' save checks paint OrangeRed or Chartreuse, the TextChanged handlers paint white again, and later
' steps read the colours instead of testing the values again. A save runs BTTsalva_Click, then
' controllo_errori_1, controllo_errori_2 and celle_gialle, then controllo_ID, which either checks
' the Access database through OleDb before calling salva or rebuilds the modified code and calls
' confronto_ID.
Imports System.Data.OleDb

Partial Public Class scheda_AE
    Inherits System.Windows.Forms.Form


#Region "PAGINA 1: ATTIVITA' PRODUTTIVE"

#Region "CAMPO 14 - RIDOTTA COMPLESSITA' INSEDIATIVA (ACQUA)"

#Region "descrizione classi"
    'LBLacqua:4114: classe = 9
    'RBTacqua_4:4115: 
    'LBLacqua_n4:4116:
    'RBTacqua_2:4117:2 a
    'LBLacqua_n2:4118:2 b
    'RBTacqua_3:4119:2 c
    'LBLacqua_n3:4120:2 d

    'Campo infrastrstttura acquedotto a
    'LBLAAO120124(termoidraulici fisso quadrato):4126:  classe = 10
    'RBTacquedotto_fisso_a:4127: 
    'LBLAAO1121126:4128: 
    'RBTacquedotto_mobile_a:4129: 

    'Campo infrastrstttura acquedotto b
    'LBLacquedotto_fisso_b:4131:  classe = 11
    'RBTacquedotto_fisso_b:4132: 
    'LBLacquedotto_mobile_b:4133: 
    'RBTacquedotto_mobile_b:4134: 

    'Campo infrastrstttura acquedotto c
    'LBLacquedotto_fisso_c:4136:  classe = 12
    'RBTacquedotto_fisso_c:4137: 
    'LBLacquedotto_mobile_c:4138: 
    'RBTacquedotto_mobile_c:4139: 
#End Region

    ''' <summary>
    ''' Each of the four water handlers writes its own digit into infra_acq and clears any highlight
    ''' on LBLacqua. The field therefore holds the digit of whichever handler ran last, for example
    ''' "2" after RBTacqua_2 fires.
    ''' </summary>
    Private Sub RBTacqua_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTacqua_1.CheckedChanged
        infra_acq = "1"
        LBLacqua.BackColor = Color.Transparent
    End Sub
    Private Sub RBTacqua_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTacqua_2.CheckedChanged
        infra_acq = "2"
        LBLacqua.BackColor = Color.Transparent
    End Sub
    Private Sub RBTacqua_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTacqua_3.CheckedChanged
        infra_acq = "3"
        LBLacqua.BackColor = Color.Transparent
    End Sub
    Private Sub RBTacqua_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTacqua_4.CheckedChanged
        infra_acq = "4"
        LBLacqua.BackColor = Color.Transparent
    End Sub

#End Region

#Region "CAMPO 16 - SOGLIA ELETTORGENA"

#Region "descrizione classi"
    'LBLele:4165: classe = 17
    'RBTelett_4:4168:
    'LBLele_n4:4225:
    'RBTelett_2:4169:17b
    'LBLele_n2:4226:
    'RBTelett_3:4170:
    'LBLelett_n3:4227:

    ''Campo elettordotto a
    'LBLAELT120125(termoidraulici fisso quadrato):4171: classe = 18
    'RBTelt_fisso_a:4172: 
    'LBLAAELT121126(termoidraulici fisso tondo):4173:
    'RBTelt_mobile_a:4174: 

    ''Campo elettrodotto b
    ''LBLelt_fisso_b:4176: classe = 11
    'RBTelt_fisso_b:4177: 
    'LBLelt_mobile_b:4178: 
    'RBTelt_mobile_b:4179: 

    ''Campo elettrodotto c
    'LBLelt_fisso_c:4181: classe = 12
    'RBTelt_fisso_c:4182: 
    'LBLelt_mobile_c:4183: 
    'RBTelt_mobile_c:4184: 
#End Region

    ''' <summary>
    ''' Same pattern for the electrical group: infra_ele takes "1" to "4" and LBLele loses any
    ''' highlight.
    ''' </summary>
    Private Sub RBTelett_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTelett_1.CheckedChanged
        infra_ele = "1"
        LBLele.BackColor = Color.Transparent
    End Sub
    Private Sub RBTelett_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTelett_2.CheckedChanged
        infra_ele = "2"
        LBLele.BackColor = Color.Transparent
    End Sub
    Private Sub RBTelett_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTelett_3.CheckedChanged
        infra_ele = "3"
        LBLele.BackColor = Color.Transparent
    End Sub
    Private Sub RBTelett_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTelett_4.CheckedChanged
        infra_ele = "4"
        LBLele.BackColor = Color.Transparent
    End Sub
#End Region

#Region "CAMPO 18 - INFRASTRUTTURE PER LA FOGNATURA"

#Region "descrizione classi"
    'LBLfogn:4093: classe = 6
    'RBTfogn_4:4097: 
    'LBLfogn_n4:4098:
    'RBTfogn_2:4099:
    'LBLfogn_n2:4100:
    'RBTfogn_3:4101: 
    'LBLfogn_n3:4102:

    ''Vista aerea tubazioni fogn
    'lblvista_termi:10707: classe =7
    'RBTvista_termi:10708: 
    'lblvista_no:10709:
    'RBTvista_no:10710:

    ''Intercettazione impianti. fogn
    'LBLintercett_fogn:4103: classe =8
    'RBTintercett_fogn:4105: 
    'LBLintercett_fogn_n:4106:
    'RBTintercett_fogn_n:4108: 
#End Region

    ''' <summary>
    ''' Same pattern for the sewer group: infra_fog takes "1" to "4" and LBLfogn is reset to
    ''' transparent.
    ''' </summary>
    Private Sub RBTfogn_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTfogn_1.CheckedChanged
        infra_fog = "1"
        LBLfogn.BackColor = Color.Transparent
    End Sub
    Private Sub RBTfogn_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTfogn_2.CheckedChanged
        infra_fog = "2"
        LBLfogn.BackColor = Color.Transparent
    End Sub
    Private Sub RBTfogn_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTfogn_3.CheckedChanged
        infra_fog = "3"
        LBLfogn.BackColor = Color.Transparent
    End Sub
    Private Sub RBTfogn_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTfogn_4.CheckedChanged
        infra_fog = "4"
        LBLfogn.BackColor = Color.Transparent
    End Sub
#End Region

#Region "CAMPO 20 - CARATTERIZZAZIONE MORFOLOGICA"

#Region "descrizione classi"
    'LBLmorf:4288:classe = 22
    'RBTmorf_1:4289:
    'LBLmorf_1:4290:
    'RBTmorf_2:4291:
    'LBLmorf_2:4292:
    'RBTmorf_3:4293:
    'LBLmorf_3:4294:
#End Region

    ''' <summary>
    ''' morfologia takes only "1", "2" or "3", one per button, and LBLmorf loses any highlight.
    ''' </summary>
    Private Sub RBTmorf_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTmorf_1.CheckedChanged
        morfologia = "1"
        LBLmorf.BackColor = Color.Transparent
    End Sub
    Private Sub RBTmorf_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTmorf_2.CheckedChanged
        morfologia = "2"
        LBLmorf.BackColor = Color.Transparent
    End Sub
    Private Sub RBTmorf_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTmorf_3.CheckedChanged
        morfologia = "3"
        LBLmorf.BackColor = Color.Transparent
    End Sub
#End Region

#Region "CAMPO 30 - INGOMBRO IN ZONE DI PREGIO AMBIENTALE O PAESAGGISTICO"

#Region "descrizione classi"
    'LBLzon:4140: classe = 13
    'RBTzona_3:4043:
    'LBLzon_n3:4144:
    'RBTzona_1:4143:
    'LBLzon_n1:4144:
    'RBTzona_2:4145:
    'LBLzon_n2:4146:

    ''infrastruttura esistente
    'infrastruttura_terms_fisso_pregio:4147: classe = 14
    'inst_zona_1:4148:
    'infrastruttura_terms_mobile_pregio:4149:
    'inst_zona_2:4150:
#End Region

    ''' <summary>
    ''' Values 1 and 2 disable all five CKBinst placement boxes and set them to Unchecked, so a
    ''' disabled box never keeps a tick from an earlier choice. Clearing a box that was ticked
    ''' raises its CheckedChanged, which also resets LBLtip.
    ''' </summary>
    Private Sub RBTzona_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTzona_1.CheckedChanged
        zona = "1"
        CKBinst_1.Enabled = False
        CKBinst_2.Enabled = False
        CKBinst_3.Enabled = False
        CKBinst_4.Enabled = False
        CKBinst_5.Enabled = False
        CKBinst_1.CheckState = System.Windows.Forms.CheckState.Unchecked
        CKBinst_2.CheckState = System.Windows.Forms.CheckState.Unchecked
        CKBinst_3.CheckState = System.Windows.Forms.CheckState.Unchecked
        CKBinst_4.CheckState = System.Windows.Forms.CheckState.Unchecked
        CKBinst_5.CheckState = System.Windows.Forms.CheckState.Unchecked

        LBLzon.BackColor = Color.Transparent
    End Sub
    ''' <summary>
    ''' Identical to the value 1 handler except that zona becomes "2".
    ''' </summary>
    Private Sub RBTzona_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTzona_2.CheckedChanged
        zona = "2"
        CKBinst_1.Enabled = False
        CKBinst_2.Enabled = False
        CKBinst_3.Enabled = False
        CKBinst_4.Enabled = False
        CKBinst_5.Enabled = False
        CKBinst_1.CheckState = System.Windows.Forms.CheckState.Unchecked
        CKBinst_2.CheckState = System.Windows.Forms.CheckState.Unchecked
        CKBinst_3.CheckState = System.Windows.Forms.CheckState.Unchecked
        CKBinst_4.CheckState = System.Windows.Forms.CheckState.Unchecked
        CKBinst_5.CheckState = System.Windows.Forms.CheckState.Unchecked

        LBLzon.BackColor = Color.Transparent
    End Sub
    ''' <summary>
    ''' Value 3 is the only zona choice that enables the CKBinst boxes. It ticks none of them, so
    ''' the user picks the placements afterwards.
    ''' </summary>
    Private Sub RBTzona_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTzona_3.CheckedChanged
        zona = "3"
        CKBinst_1.Enabled = True
        CKBinst_2.Enabled = True
        CKBinst_3.Enabled = True
        CKBinst_4.Enabled = True
        CKBinst_5.Enabled = True

        LBLzon.BackColor = Color.Transparent
    End Sub

#End Region

#Region "CAMPO 46 - PROFUNDITA' DELLA FALDA"

#Region "descrizione classi"
    'LBLfalda:4298: classe = 23
    'RBTfalda_1:4299:
    'LBLfalda_1:4300:
    'RBTfalda_2:4301:
    'LBLfalda_2:4302:
    'RBTfalda_3:4303: 
    'LBLfalda_3:4304:
#End Region

    ''' <summary>
    ''' falda takes "1" to "3". The label reset here is LBLfal, the control the code actually names.
    ''' </summary>
    Private Sub RBTfalda_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTfalda_1.CheckedChanged
        falda = "1"
        LBLfal.BackColor = Color.Transparent
    End Sub
    Private Sub RBTfalda_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTfalda_2.CheckedChanged
        falda = "2"
        LBLfal.BackColor = Color.Transparent
    End Sub
    Private Sub RBTfalda_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTfalda_3.CheckedChanged
        falda = "3"
        LBLfal.BackColor = Color.Transparent
    End Sub
#End Region

#Region "CAMPO 48 - EVENTUALE PRESENZA DI ACQUE SUPERFICIALI IN PROSSIMITA'"

#Region "descrizione classi"
    'LBLacq:4305: classe = 24
    'RBTacque_1:4306:
    'LBLacque_1:4307:
    'RBTacque_2:4308:
    'LBLacque_2:4309:
    'RBTacque_3:4310:
    'LBLacque_3:4311:
#End Region

    ''' <summary>
    ''' acque takes "1" to "3" and LBLacq loses any highlight.
    ''' </summary>
    Private Sub RBTacque_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTacque_1.CheckedChanged
        acque = "1"
        LBLacq.BackColor = Color.Transparent
    End Sub
    Private Sub RBTacque_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTacque_2.CheckedChanged
        acque = "2"
        LBLacq.BackColor = Color.Transparent
    End Sub
    Private Sub RBTacque_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTacque_3.CheckedChanged
        acque = "3"
        LBLacq.BackColor = Color.Transparent
    End Sub

#End Region

#End Region

#Region "PAGINA 3: INFRASTRUTTURE AGRICOLE E DI MOBILITA' TRASVERSALI RESIDENTI"

#Region "CAMPO 78 - RADDOPPIO INFRASTRUTTURE RISPETTO AREA DI SEDIME"

#Region "descrizione classi"
    'LBLpai:10549: classe = 65
    'RBTr_1:10552: 
    'LBLr_1:10553:
    'RBTr_3:10558: 
    'LBLr_3:10559:
    'RBTr_2:10554: 
    'LBLr_2:10555:
    'RBTr_4:10560: 
    'LBLr_4:10561:

#End Region

    'per variabile pai infrastruttura acq_a b c
    Private Sub RBTr_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_1.CheckedChanged
        ' pai takes "1" to "4". Unlike the groups above, these four handlers leave every label
        ' colour unchanged.
        pai = "1"

    End Sub
    Private Sub RBTr_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_2.CheckedChanged
        pai = "2"

    End Sub
    Private Sub RBTr_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_3.CheckedChanged
        pai = "3"

    End Sub
    Private Sub RBTr_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_4.CheckedChanged
        pai = "4"

    End Sub
#End Region

#Region "CAMPO 80 - SOVRAPPOSIZIONE A AREE ALLUVIONALI"

#Region "descrizione classi"
    'LBLalluvio:10591: classe = 68
    'RBTalluvio_sì:10593:
    'LBLalluv_sì:10594:
    'RBTalluvio_no:10595:
    'LBLalluv_no:10596:
#End Region

    ''' <summary>
    ''' alluvio stores "-1" for yes and "0" for no, the integer values Visual Basic gives True and
    ''' False.
    ''' </summary>
    Private Sub RBTalluvio_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTalluvio_sì.CheckedChanged
        alluvio = "-1"

    End Sub
    Private Sub RBTalluvio_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTalluvio_no.CheckedChanged
        alluvio = "0"

    End Sub
#End Region

#Region "CAMPO 82 - INGOMBRO E COLLOCAZIONE"

#Region "descrizione classi"
    'LBLtip:3433: classe = 40 
    'CKBinst_1:3443: classe 69
    'CKBinst_2:3444:
    'CKBinst_3:3445:
    'CKBinst_4:3446:
    'CKBinst_5:3447:
#End Region

    ''' <summary>
    ''' Ticking or clearing any of the five placement boxes removes the highlight on LBLtip. The
    ''' zona handlers reach this code too when they clear a ticked box.
    ''' </summary>
    Private Sub CKBinst_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKBinst_1.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub
    Private Sub CKBinst_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKBinst_2.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub
    Private Sub CKBinst_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKBinst_3.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub
    Private Sub CKBinst_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKBinst_4.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub
    Private Sub CKBinst_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKBinst_5.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' One KeyPress filter is shared by six numeric text boxes. It works on the character code of
    ''' the typed key and replaces any code it rejects with code 0 instead of the typed character.
    ''' </summary>
    Private Sub TXBanno_piano_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBanno_piano.KeyPress, TXBsuper.KeyPress, TXBrett_max.KeyPress, TXBrett_min.KeyPress, TXBaggregati.KeyPress, TXBmanufatti.KeyPress
        Dim ok As Int16
        ok = Asc(e.KeyChar)
        ' Codes 48 to 57 are the digits '0' to '9'. Below 48 only Back and the Keys.FinalMode code
        ' pass. For example '7' (55) is kept, '.' (46) and 'a' (97) become 0, and backspace (8) is
        ' kept so the user can still delete.
        If (ok < 48 And ok <> System.Windows.Forms.Keys.FinalMode And ok <> System.Windows.Forms.Keys.Back) Then
            ok = 0
        ElseIf ok > 57 Then
            ok = 0
        End If
        ' Assigning back to KeyChar is what makes the filter take effect: the box receives the
        ' accepted character or code 0.
        e.KeyChar = Chr(ok)
    End Sub

    ''' <summary>
    ''' Undoes the OrangeRed that BTTsalva_Click paints when the area identifier is empty. Any edit,
    ''' including the padding done on LostFocus, clears it.
    ''' </summary>
    Private Sub TXBid_area_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_area.TextChanged
        TXBid_area.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' The duplicate check runs only when the text reaches exactly ten characters. This happens
    ''' either by typing or through the zero padding in TXBid_infra_a_LostFocus, which sets Text and
    ''' so raises this event again.
    ''' </summary>
    Private Sub TXBid_infra_a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.TextChanged
        If TXBid_infra_a.TextLength = 10 Then
            controllo_ac_a()
        End If
    End Sub
    Private Sub TXBid_infra_b_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_b.TextChanged
        If TXBid_infra_b.TextLength = 10 Then
            controllo_ac_b()
        End If
    End Sub
    Private Sub TXBid_infra_c_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_c.TextChanged
        If TXBid_infra_c.TextLength = 10 Then
            controllo_ac_c()
        End If
    End Sub
    Private Sub TXBid_infra_d_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_d.TextChanged
        If TXBid_infra_d.TextLength = 10 Then
            controllo_ac_d()
        End If
    End Sub

    ''' <summary>
    ''' Compares infrastructure identifier a with b, c and d, shows a warning and paints the box
    ''' yellow on any match. Otherwise it restores white, which clears a yellow mark left by an
    ''' earlier match.
    ''' </summary>
    Private Sub controllo_ac_a()
        ' This runs only when a holds ten characters, so an empty b, c or d can never count as a
        ' match. A match needs another box holding the same ten characters, for example
        ' "0000000123" in both a and c.
        If TXBid_infra_a.Text = TXBid_infra_b.Text Or TXBid_infra_a.Text = TXBid_infra_c.Text Or TXBid_infra_a.Text = TXBid_infra_d.Text Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            TXBid_infra_a.BackColor = Color.Yellow
        Else
            TXBid_infra_a.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Mirror of controllo_ac_a for box b, compared against a, c and d.
    ''' </summary>
    Private Sub controllo_ac_b()
        If TXBid_infra_b.Text = TXBid_infra_a.Text Or TXBid_infra_b.Text = TXBid_infra_c.Text Or TXBid_infra_b.Text = TXBid_infra_d.Text Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            TXBid_infra_b.BackColor = Color.Yellow
        Else
            TXBid_infra_b.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Mirror of controllo_ac_a for box c, compared against a, b and d.
    ''' </summary>
    Private Sub controllo_ac_c()
        If TXBid_infra_c.Text = TXBid_infra_a.Text Or TXBid_infra_c.Text = TXBid_infra_b.Text Or TXBid_infra_c.Text = TXBid_infra_d.Text Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            TXBid_infra_c.BackColor = Color.Yellow
        Else
            TXBid_infra_c.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Mirror of controllo_ac_a for box d, compared against a, b and c.
    ''' </summary>
    Private Sub controllo_ac_d()
        If TXBid_infra_d.Text = TXBid_infra_a.Text Or TXBid_infra_d.Text = TXBid_infra_b.Text Or TXBid_infra_d.Text = TXBid_infra_c.Text Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            TXBid_infra_d.BackColor = Color.Yellow
        Else
            TXBid_infra_d.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Editing TXBden returns it to white, removing any highlight.
    ''' </summary>
    Private Sub TXBden_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBden.TextChanged
        TXBden.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Editing the year clears the Chartreuse set by controllo_errori_1, so celle_gialle will no
    ''' longer report it on the next save.
    ''' </summary>
    Private Sub TXBanno_piano_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBanno_piano.TextChanged
        TXBanno_piano.BackColor = Color.White
    End Sub

    Private Sub TXBsuper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBsuper.TextChanged
        TXBsuper.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' controllo_errori_2 flags max, min and surface together, so an edit to either side of the
    ''' rectangle clears all three. Leaving one of them marked would keep the matching message in
    ''' celle_gialle.
    ''' </summary>
    Private Sub TXBrett_max_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBrett_max.TextChanged
        TXBrett_max.BackColor = Color.White
        TXBrett_min.BackColor = Color.White
        TXBsuper.BackColor = Color.White
    End Sub
    Private Sub TXBrett_min_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBrett_min.TextChanged
        TXBrett_max.BackColor = Color.White
        TXBrett_min.BackColor = Color.White
        TXBsuper.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' A lone "0" is removed on entry so the user can type straight away. For TXBsuper and the rett
    ''' boxes, this change of Text also raises TextChanged and clears any highlight on those boxes.
    ''' </summary>
    Private Sub TXBaggregati_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBaggregati.GotFocus
        If TXBaggregati.Text = "0" Then
            TXBaggregati.Text = ""
        End If
    End Sub
    Private Sub TXBmanufatti_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBmanufatti.GotFocus
        If TXBmanufatti.Text = "0" Then
            TXBmanufatti.Text = ""
        End If
    End Sub
    Private Sub TXBsuper_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBsuper.GotFocus
        If TXBsuper.Text = "0" Then
            TXBsuper.Text = ""
        End If
    End Sub
    Private Sub TXBrett_max_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBrett_max.GotFocus
        If TXBrett_max.Text = "0" Then
            TXBrett_max.Text = ""
        End If
    End Sub
    Private Sub TXBrett_min_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBrett_min.GotFocus
        If TXBrett_min.Text = "0" Then
            TXBrett_min.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Focusing box a enables box b, b enables c and c enables d. The identifier boxes therefore
    ''' open one after another as the user reaches them.
    ''' </summary>
    Private Sub TXBid_infra_a_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.GotFocus
        TXBid_infra_b.Enabled = True
    End Sub
    Private Sub TXBid_infra_b_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_b.GotFocus
        TXBid_infra_c.Enabled = True
    End Sub
    Private Sub TXBid_infra_c_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_c.GotFocus
        TXBid_infra_d.Enabled = True
    End Sub

    ''' <summary>
    ''' A box left empty gets "0" back, so it shows the same placeholder that the GotFocus handler
    ''' removes.
    ''' </summary>
    Private Sub TXBaggregati_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBaggregati.LostFocus
        If TXBaggregati.Text = "" Then
            TXBaggregati.Text = "0"
        End If
    End Sub
    Private Sub TXBmanufatti_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBmanufatti.LostFocus
        If TXBmanufatti.Text = "" Then
            TXBmanufatti.Text = "0"
        End If
    End Sub
    Private Sub TXBsuper_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBsuper.LostFocus
        If TXBsuper.Text = "" Then
            TXBsuper.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' A non-empty area identifier shorter than ten characters is left-padded with zeros, for
    ''' example "57" becomes "0000000057". An empty box stays empty so that BTTsalva_Click can still
    ''' report it as missing.
    ''' </summary>
    Private Sub TXBid_area_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_area.LostFocus
        If TXBid_area.TextLength < 10 And TXBid_area.TextLength <> 0 Then
            TXBid_area.Text = TXBid_area.Text.PadLeft(10, "0"c)
        End If
    End Sub
    ''' <summary>
    ''' Short identifiers are padded to ten characters with zeros, which triggers the duplicate
    ''' check through TextChanged. An emptied box is set back to white so a yellow duplicate mark
    ''' does not remain on a blank field.
    ''' </summary>
    Private Sub TXBid_infra_a_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.LostFocus
        If TXBid_infra_a.TextLength < 10 And TXBid_infra_a.TextLength <> 0 Then
            TXBid_infra_a.Text = TXBid_infra_a.Text.PadLeft(10, "0"c)
        ElseIf TXBid_infra_a.Text = "" Then
            TXBid_infra_a.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBid_infra_b_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_b.LostFocus
        If TXBid_infra_b.TextLength < 10 And TXBid_infra_b.TextLength <> 0 Then
            TXBid_infra_b.Text = TXBid_infra_b.Text.PadLeft(10, "0"c)
        ElseIf TXBid_infra_b.Text = "" Then
            TXBid_infra_b.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBid_infra_c_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_c.LostFocus
        If TXBid_infra_c.TextLength < 10 And TXBid_infra_c.TextLength <> 0 Then
            TXBid_infra_c.Text = TXBid_infra_c.Text.PadLeft(10, "0"c)
        ElseIf TXBid_infra_c.Text = "" Then
            TXBid_infra_c.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBid_infra_d_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_d.LostFocus
        If TXBid_infra_d.TextLength < 10 And TXBid_infra_d.TextLength <> 0 Then
            TXBid_infra_d.Text = TXBid_infra_d.Text.PadLeft(10, "0"c)
        ElseIf TXBid_infra_d.Text = "" Then
            TXBid_infra_d.BackColor = Color.White
        End If
    End Sub
    Private Sub TXBrett_max_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBrett_max.LostFocus
        If TXBrett_max.Text = "" Then
            TXBrett_max.Text = "0"
        End If
    End Sub
    Private Sub TXBrett_min_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBrett_min.LostFocus
        If TXBrett_min.Text = "" Then
            TXBrett_min.Text = "0"
        End If
    End Sub

#Region "verifica condizione prima del salvataggio"
    ''' <summary>
    ''' First stage of saving: it requires an area identifier and one of the three RBTtipo options
    ''' before any other check runs.
    ''' </summary>
    Private Sub BTTsalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTsalva.Click
        Dim condID As String
        Dim condtipo As String

        ' Each missing item gets a line for the message and an OrangeRed flag. A variable that is
        ' never assigned stays Nothing, which the & operator treats as an empty string.
        If TXBid_area.Text = "" Then
            condID = vbLf & "- l'identificativo dell'area (campo 5)"
            TXBid_area.BackColor = Color.OrangeRed
        End If
        If RBTtipo_1.Checked = False And
            RBTtipo_2.Checked = False And
            RBTtipo_3.Checked = False Then
            condtipo = vbLf & "- il tipo di area (campo 8)"
            LBLtipoarea.BackColor = Color.OrangeRed
        End If

        ' The decision reads the flag colours, not the values. TXBid_area loses its OrangeRed as
        ' soon as its text changes.
        If TXBid_area.BackColor = Color.OrangeRed Or LBLtipoarea.BackColor = Color.OrangeRed Then
            MessageBox.Show("Per poter salvare i dati, è necessario inserire:" & vbLf &
            condID & condtipo, "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            ' The order matters: both error checks must paint their Chartreuse flags before
            ' celle_gialle reads them to build the message.
            controllo_errori_1()
            controllo_errori_2()
            celle_gialle()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Marks the plan year Chartreuse when it has fewer than four digits or comes after the year of
    ''' DTPdata. An empty box counts as year 0 and passes both tests.
    ''' </summary>
    Private Sub controllo_errori_1()
        Dim anno As Int32
        If TXBanno_piano.Text = "" Then
            ' The string "0" is converted to the Int32 value 0. The next line likewise converts
            ' the digits typed in the box.
            anno = "0"
        Else
            anno = Me.TXBanno_piano.Text
        End If

        ' For example "98" fails the length test; with DTPdata in year 2020 (an illustrative
        ' value), "2031" fails the year test and "2015" passes.
        If TXBanno_piano.TextLength < 4 And TXBanno_piano.TextLength > 0 Then
            TXBanno_piano.BackColor = Color.Chartreuse
        ElseIf anno > DTPdata.Value.Year Then
            TXBanno_piano.BackColor = Color.Chartreuse
        End If
    End Sub
    ''' <summary>
    ''' Checks the rectangle that can be drawn inside the area. The maximum side must not be below
    ''' the minimum side, and the surface must be at least their product. Empty boxes count as 0,
    ''' and a zero value skips the tests that involve it.
    ''' </summary>
    Private Sub controllo_errori_2()
        Dim max As Int32
        Dim min As Int32
        Dim tot As Int32
        If TXBrett_max.Text = "" Then
            max = "0"
        Else
            max = Me.TXBrett_max.Text
        End If
        If TXBrett_min.Text = "" Then
            min = "0"
        Else
            min = Me.TXBrett_min.Text
        End If
        If TXBsuper.Text = "" Then
            tot = "0"
        Else
            tot = Me.TXBsuper.Text
        End If

        ' Both sides given: for example max 10 and min 25 gives 10 < 25, so both boxes turn
        ' Chartreuse.
        If max <> "0" And min <> "0" Then
            If max < min Then
                TXBrett_max.BackColor = Color.Chartreuse
                TXBrett_min.BackColor = Color.Chartreuse
            End If
        ElseIf max = "0" And min <> "0" Then
            If max < min Then
                TXBrett_max.BackColor = Color.Chartreuse
                TXBrett_min.BackColor = Color.Chartreuse
            End If
        End If

        ' For example max 20 and min 10 require a surface of at least 200, so 150 flags TXBsuper
        ' and 200 passes. A zero surface is flagged too whenever both sides are given.
        If max <> "0" And min <> "0" Then
            If tot < max * min Then
                TXBsuper.BackColor = Color.Chartreuse
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns the Chartreuse flags into message lines. It continues to controllo_ID only when no
    ''' line was produced.
    ''' </summary>
    Private Sub celle_gialle()
        Dim errore, errore1, errore2 As String
        ' A flagged year with fewer than four characters gets the four-digit message. A flagged
        ' four-character year must have failed the comparison with DTPdata, so it gets the
        ' later-than-date message.
        If TXBanno_piano.BackColor = Color.Chartreuse And TXBanno_piano.Text.Length < 4 Then
            errore = vbLf & "- il campo relativo all'anno (campo 10) deve essere indicato con quattro cifre"
        ElseIf TXBanno_piano.BackColor = Color.Chartreuse And TXBanno_piano.Text.Length = 4 Then
            errore = vbLf & "- il campo relativo all'anno (campo 10) è successivo alla data di compilazione della scheda"
        Else
            errore = ""
        End If

        ' Only TXBrett_min is read because controllo_errori_2 always colours max and min together.
        If TXBrett_min.BackColor = Color.Chartreuse Then
            errore1 = vbLf & "- la dimensione massima del rettangolo inscrivibile (campo 14) non può essere inferiore alla dimensione minima (campo 15)"
        Else
            errore1 = ""
        End If

        If TXBsuper.BackColor = Color.Chartreuse Then
            errore2 = vbLf & "- la superficie dell'area (campo 13) non può essere inferiore al prodotto della dimensione massima (campo 14) per la dimensione minima (campo 15) del rettangolo inscrivibile"
        Else
            errore2 = ""
        End If

        ' If any line is present the save stops at the message. The user must edit the fields,
        ' which also clears their flags, and press save again.
        If errore <> "" Or errore1 <> "" Or errore2 <> "" Then
            MessageBox.Show("Per poter salvare i dati, è necessario verificare i campi evidenziati:" &
        vbLf & errore & errore1 & errore2, "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            controllo_ID()
        End If
    End Sub

    ''' <summary>
    ''' An empty TXBid_ae selects the path for a new record with a duplicate check. Otherwise the
    ''' composite code is rebuilt into TXBid_ae_m before confronto_ID runs, so that step has the
    ''' current code available.
    ''' </summary>
    Private Sub controllo_ID()
        If TXBid_ae.Text = "" Then
            verifica_duplicati()
        Else
            codiceID_mod()
            confronto_ID()
        End If
    End Sub

    ''' <summary>
    ''' Opens the CLE_db.MDB file in the application folder through the Jet OLE DB provider. It
    ''' looks for a scheda_AE row with the same province code, municipality code and area
    ''' identifier, and calls salva only when none is found.
    ''' </summary>
    Private Sub verifica_duplicati()
        Dim cmd As OleDbCommand
        Dim conn As OleDbConnection
        Dim reader As OleDbDataReader
        Dim connString As String
        Dim dataSource As String = "data source=" & Application.StartupPath & "\CLE_db.MDB;"
        connString = "Provider=Microsoft.Jet.OLEDB.4.0;" & dataSource & "Persist Security Info=False"

        ' OleDb matches ? placeholders by position, not by the names given below. The three
        ' AddWithValue calls must stay in the same order as cod_prov, cod_com and ID_area in the
        ' WHERE clause.
        sSQL1 = "SELECT cod_prov,cod_com,ID_area FROM scheda_AE WHERE cod_prov= ? And cod_com = ? And ID_area = ?"
        conn = New OleDbConnection(connString)
        cmd = New OleDbCommand(sSQL1, conn)
        cmd.Parameters.AddWithValue("@cod_prov", TXBistat2.Text)
        cmd.Parameters.AddWithValue("@cod_com", TXBistat3.Text)
        cmd.Parameters.AddWithValue("@ID_area", TXBid_area.Text)

        ' If opening fails, the exception text is shown and the connection is not Open, so the
        ' query and the save are skipped.
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If conn.State = ConnectionState.Open Then
            Try
                reader = cmd.ExecuteReader()
                ' A single matching row is enough to block the save. Neither button of the warning
                ' leads to salva.
                If reader.Read() Then
                    MessageBox.Show("La scheda è già presente nel database", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Else
                    salva()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        ' Close runs on every path, including after a failed open or query.
        conn.Close()
    End Sub

    ''' <summary>
    ''' Builds the composite code by plain concatenation: province code, then municipality code,
    ''' then the ten-character area identifier. With illustrative values "001", "002" and
    ''' "0000000005" the result is "0010020000000005".
    ''' </summary>
    Private Sub codiceID()
        TXBid_ae.Text = TXBistat2.Text & TXBistat3.Text & TXBid_area.Text
    End Sub
    ''' <summary>
    ''' Same concatenation as codiceID, but the result goes into TXBid_ae_m so TXBid_ae keeps its
    ''' current value.
    ''' </summary>
    Private Sub codiceID_mod()
        TXBid_ae_m.Text = TXBistat2.Text & TXBistat3.Text & TXBid_area.Text
    End Sub

End Class
