' Collects the answers of a Windows Forms survey sheet by turning each control change into a short
' string code stored in a class field, for example "1" to "4" for a graded choice and "-1" or "0"
' for a yes/no pair, the integer values VB gives True and False. Most handlers also set the
' matching label to transparent or the matching text box to white, so any colour set on them
' earlier goes away once the user answers. Some choices drive dependent controls: structure types
' 4 and 5 enable the masonry options, zone 3 enables five zone check boxes, and "sì" on later
' interventions enables a year box and seven check boxes, while the other choices disable and
' clear them. A shared KeyPress handler limits ten text boxes to digits, and the infrastructure
' identifier boxes are compared with each other once an entry reaches ten characters.
Partial Public Class scheda_ES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by ten text boxes, among them the year boxes, the surface, the person count and the
    ''' free-text box of strategic function 4, so each of them accepts only digits plus the two
    ''' extra codes let through below. The filter rewrites e.KeyChar in place.
    ''' </summary>
    Private Sub TXBn_piani_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBn_piani.KeyPress, TXBaltezza_tot.KeyPress, TXBfun_4.KeyPress, TXBore_g.KeyPress, TXBore_m.KeyPress, TXBsuperf.KeyPress, TXBanno_c.KeyPress, TXBanno_p.KeyPress, TXBanno_int.KeyPress, TXBpersone.KeyPress
        ' Asc gives the character code, so '0' to '9' map to 48 to 57, the only printable range
        ' that both tests below let through unchanged.
        Dim codice As Short = Asc(e.KeyChar)
        ' Codes under 48 become 0 unless they are 8 or 24, which pass unchanged; for example '.'
        ' (46) and a space (32) are both replaced.
        If codice < 48 And Not codice = 24 And Not codice = 8 Then
            codice = 0
        ElseIf codice > 57 Then
            codice = 0
        End If
        ' The result is written back, so '5' (53) reaches the box as typed, while a rejected key
        ' arrives as Chr(0), the null character.
        e.KeyChar = Chr(codice)
    End Sub

    ''' <summary>
    ''' Answering "no" to specialisation sets both spec and specialis to "0", disables Panel15 and
    ''' unchecks the four specialisation buttons so none of them stays shown as selected.
    ''' </summary>
    Private Sub RBTspec_no_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTspec_no.CheckedChanged
        'MOSTRI/NON MOSTRI PANEL PER SPECIALIZZAZIONE
        spec = "0"
        specialis = "0"
        Me.Panel15.Enabled = False
        Me.RBTspecialis_1.Checked = False
        Me.RBTspecialis_2.Checked = False
        Me.RBTspecialis_3.Checked = False
        Me.RBTspecialis_4.Checked = False
        Me.LBLspec.BackColor = Color.Transparent
    End Sub

    'SCELTA TIPO specializzazione
    Private Sub RBTspecialis_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTspecialis_1.CheckedChanged
        ' Each specialisation handler stores its button's position as the code, "1" to "4", and
        ' clears LBLspec as soon as any option is picked.
        specialis = "1"
        Me.LBLspec.BackColor = Color.Transparent
    End Sub

    Private Sub RBTspecialis_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTspecialis_2.CheckedChanged
        specialis = "2"
        Me.LBLspec.BackColor = Color.Transparent
    End Sub

    Private Sub RBTspecialis_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTspecialis_3.CheckedChanged
        specialis = "3"
        Me.LBLspec.BackColor = Color.Transparent
    End Sub

    Private Sub RBTspecialis_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTspecialis_4.CheckedChanged
        specialis = "4"
        Me.LBLspec.BackColor = Color.Transparent
    End Sub

    'SCELTA PIANI INTERRATI

    Private Sub RBTpiani_in_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTpiani_in_1.CheckedChanged
        ' Each underground-floor button writes its count as a string, "1" to "4", and besides
        ' LBLint it also whitens TXBn_piani, so choosing this option clears a colour on the
        ' number-of-floors box as well.
        n_interr = "1"
        Me.LBLint.BackColor = Color.Transparent
        Me.TXBn_piani.BackColor = Color.White
    End Sub

    Private Sub RBTpiani_in_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTpiani_in_2.CheckedChanged
        n_interr = "2"
        Me.LBLint.BackColor = Color.Transparent
        Me.TXBn_piani.BackColor = Color.White
    End Sub

    Private Sub RBTpiani_in_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTpiani_in_3.CheckedChanged
        n_interr = "3"
        Me.LBLint.BackColor = Color.Transparent
        Me.TXBn_piani.BackColor = Color.White
    End Sub

    Private Sub RBTpiani_in_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTpiani_in_4.CheckedChanged
        n_interr = "4"
        Me.LBLint.BackColor = Color.Transparent
        Me.TXBn_piani.BackColor = Color.White
    End Sub


    'SCELTA ALTEZZA PIANO TIPO
    Private Sub RBTalt_piano_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTalt_piano_1.CheckedChanged
        ' Storey height class as "1" to "4"; only LBLalt is reset by this group.
        alt_piano = "1"
        Me.LBLalt.BackColor = Color.Transparent
    End Sub

    Private Sub RBTalt_piano_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTalt_piano_2.CheckedChanged
        alt_piano = "2"
        Me.LBLalt.BackColor = Color.Transparent
    End Sub
    Private Sub RBTalt_piano_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTalt_piano_3.CheckedChanged
        alt_piano = "3"
        Me.LBLalt.BackColor = Color.Transparent
    End Sub

    Private Sub RBTalt_piano_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTalt_piano_4.CheckedChanged
        alt_piano = "4"
        Me.LBLalt.BackColor = Color.Transparent
    End Sub

    'APPLICAZIONE DD.MM. 90-91 sì/no
    Private Sub RBTvolume_sì_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTvolume_sì.CheckedChanged
        ' In every yes/no pair of this file "sì" stores "-1" and "no" stores "0"; the field keeps
        ' whatever the last handler of the pair wrote.
        volume = "-1"
    End Sub

    Private Sub RBTvolume_no_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTvolume_no.CheckedChanged
        volume = "0"
    End Sub

    'SCELTA TIPO DI STRUTTURA VERTICALE
    Private Sub RBTstrutt_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstrutt_1.CheckedChanged
        ' Structure types 1, 2, 3, 6 and 7 share this body: tipo_mur is forced to "0", and Panel20
        ' and the three masonry buttons are disabled and unchecked, because only types 4 and 5
        ' enable the masonry choice.
        strutt_ver = "1"
        tipo_mur = "0"
        Me.Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        ' Unchecking raises the masonry CheckedChanged handlers, which read all three buttons;
        ' with none checked they reach their Else branch and write "0" again, matching the value
        ' forced above.
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        Me.LBLstr.BackColor = Color.Transparent
    End Sub

    Private Sub RBTstrutt_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstrutt_2.CheckedChanged
        strutt_ver = "2"
        tipo_mur = "0"
        Me.Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        Me.LBLstr.BackColor = Color.Transparent
    End Sub

    Private Sub RBTstrutt_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstrutt_3.CheckedChanged
        strutt_ver = "3"
        tipo_mur = "0"
        Me.Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        Me.LBLstr.BackColor = Color.Transparent
    End Sub

    Private Sub RBTstrutt_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstrutt_4.CheckedChanged
        strutt_ver = "4"
        ' Types 4 and 5 enable the masonry panel and buttons but leave tipo_mur as it is, so a
        ' masonry choice still checked from before, or the "0" set by another structure type,
        ' carries over until the user picks a masonry button.
        Me.Panel20.Enabled = True
        RBTtipo_mur_1.Enabled = True
        RBTtipo_mur_2.Enabled = True
        RBTtipo_mur_3.Enabled = True
        Me.LBLstr.BackColor = Color.Transparent
    End Sub

    Private Sub RBTstrutt_5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstrutt_5.CheckedChanged
        strutt_ver = "5"
        Me.Panel20.Enabled = True
        RBTtipo_mur_1.Enabled = True
        RBTtipo_mur_2.Enabled = True
        RBTtipo_mur_3.Enabled = True
        Me.LBLstr.BackColor = Color.Transparent
    End Sub

    Private Sub RBTstrutt_6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstrutt_6.CheckedChanged
        strutt_ver = "6"
        tipo_mur = "0"
        Me.Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        Me.LBLstr.BackColor = Color.Transparent
    End Sub

    Private Sub RBTstrutt_7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstrutt_7.CheckedChanged
        strutt_ver = "7"
        tipo_mur = "0"
        Me.Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        Me.LBLstr.BackColor = Color.Transparent
    End Sub


    'SCELTA TIPO muratura
    Private Sub RBTtipo_mur_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTtipo_mur_1.CheckedChanged
        ' The three masonry handlers have the same body: instead of relying on which button raised
        ' the event, they read all three, so the code is right whether the event came from a
        ' button being checked or unchecked. Example: switching from button 1 to button 3 raises
        ' events on both, and whichever order they arrive in, the last run finds only button 3
        ' checked and writes "3".
        LBLtip_mu.BackColor = Color.Transparent
        ' The string "true" is converted to Boolean before the comparison, so each test is the
        ' same as testing Checked directly; the first checked button in the order 1, 2, 3 decides
        ' the code.
        If RBTtipo_mur_1.Checked = "true" Then
            tipo_mur = "1"
        ElseIf RBTtipo_mur_2.Checked = "true" Then
            tipo_mur = "2"
        ElseIf RBTtipo_mur_3.Checked = "true" Then
            tipo_mur = "3"
        Else
            ' With no masonry button checked, as after a non-masonry structure type unchecks them
            ' all, the code is "0".
            tipo_mur = "0"
        End If
    End Sub

    Private Sub RBTtipo_mur_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTtipo_mur_2.CheckedChanged
        LBLtip_mu.BackColor = Color.Transparent
        If RBTtipo_mur_1.Checked = "true" Then
            tipo_mur = "1"
        ElseIf RBTtipo_mur_2.Checked = "true" Then
            tipo_mur = "2"
        ElseIf RBTtipo_mur_3.Checked = "true" Then
            tipo_mur = "3"
        Else
            tipo_mur = "0"
        End If
    End Sub

    Private Sub RBTtipo_mur_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTtipo_mur_3.CheckedChanged
        LBLtip_mu.BackColor = Color.Transparent
        If RBTtipo_mur_1.Checked = "true" Then
            tipo_mur = "1"
        ElseIf RBTtipo_mur_2.Checked = "true" Then
            tipo_mur = "2"
        ElseIf RBTtipo_mur_3.Checked = "true" Then
            tipo_mur = "3"
        Else
            tipo_mur = "0"
        End If
    End Sub

    'SCELTA CORDOLI sì/no
    Private Sub RBTcordoli_sì_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTcordoli_sì.CheckedChanged
        ' Curbs yes/no, stored as "-1" or "0" with no label reset; the pilastri, pilotis, soprael
        ' and alluvio pairs below work the same way.
        cordoli = "-1"
    End Sub

    Private Sub RBTcordoli_no_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTcordoli_no.CheckedChanged
        cordoli = "0"
    End Sub


    'SCELTA PILASTRI sì/no
    Private Sub RBTpilastri_sì_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTpilastri_sì.CheckedChanged
        pilastri = "-1"
    End Sub

    Private Sub RBTpilastri_no_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTpilastri_no.CheckedChanged
        pilastri = "0"
    End Sub

    'SCELTA PILOTIS sì/no
    Private Sub RBTpilotis_sì_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTpilotis_sì.CheckedChanged
        pilotis = "-1"
    End Sub

    Private Sub RBTpilotis_no_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTpilotis_no.CheckedChanged
        pilotis = "0"
    End Sub

    'SCELTA SOPRAELEVAZIONE sì/no
    Private Sub RBTsoprael_sì_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTsoprael_sì.CheckedChanged
        soprael = "-1"
    End Sub

    Private Sub RBTsoprael_no_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTsoprael_no.CheckedChanged
        soprael = "0"
    End Sub

    'SCELTA GRADO DI DANNO SUBITO
    Private Sub RBTdanno_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTdanno_1.CheckedChanged
        ' Damage grade "1" to "4", clearing LBLdan; the maintenance state and terrain morphology
        ' groups below follow the same pattern with three grades each.
        danno = "1"
        Me.LBLdan.BackColor = Color.Transparent
    End Sub

    Private Sub RBTdanno_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTdanno_2.CheckedChanged
        danno = "2"
        Me.LBLdan.BackColor = Color.Transparent
    End Sub

    Private Sub RBTdanno_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTdanno_3.CheckedChanged
        danno = "3"
        Me.LBLdan.BackColor = Color.Transparent
    End Sub

    Private Sub RBTdanno_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTdanno_4.CheckedChanged
        danno = "4"
        Me.LBLdan.BackColor = Color.Transparent
    End Sub


    'SCELTA STATO DI MANUTENZIONE
    Private Sub RBTstato_man_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstato_man_1.CheckedChanged
        ' Maintenance state "1" to "3", clearing LBLman.
        stato_man = "1"
        Me.LBLman.BackColor = Color.Transparent
    End Sub

    Private Sub RBTstato_man_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstato_man_2.CheckedChanged
        stato_man = "2"
        Me.LBLman.BackColor = Color.Transparent
    End Sub

    Private Sub RBTstato_man_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTstato_man_3.CheckedChanged
        stato_man = "3"
        Me.LBLman.BackColor = Color.Transparent
    End Sub

    'SCELTA MORFOLOGIA TERRENO
    Private Sub RBTmorf_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTmorf_1.CheckedChanged
        ' Terrain morphology "1" to "3", clearing LBLmorf.
        morfologia = "1"
        Me.LBLmorf.BackColor = Color.Transparent
    End Sub

    Private Sub RBTmorf_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTmorf_2.CheckedChanged
        morfologia = "2"
        Me.LBLmorf.BackColor = Color.Transparent
    End Sub

    Private Sub RBTmorf_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTmorf_3.CheckedChanged
        morfologia = "3"
        Me.LBLmorf.BackColor = Color.Transparent
    End Sub


    'SCELTA DATI ZONA STORICA
    Private Sub RBTzona_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTzona_1.CheckedChanged
        ' Zones 1 and 2 disable the five zone check boxes and untick them; each box that was
        ' ticked raises its CheckedChanged handler, which clears LBLtip, so that label is reset
        ' too when the boxes no longer apply.
        zona = "1"
        CKBinst_1.Enabled = False
        CKBinst_2.Enabled = False
        CKBinst_3.Enabled = False
        CKBinst_4.Enabled = False
        CKBinst_5.Enabled = False
        CKBinst_1.CheckState = CheckState.Unchecked
        CKBinst_2.CheckState = CheckState.Unchecked
        CKBinst_3.CheckState = CheckState.Unchecked
        CKBinst_4.CheckState = CheckState.Unchecked
        CKBinst_5.CheckState = CheckState.Unchecked
    End Sub

    Private Sub RBTzona_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTzona_2.CheckedChanged
        zona = "2"
        CKBinst_1.Enabled = False
        CKBinst_2.Enabled = False
        CKBinst_3.Enabled = False
        CKBinst_4.Enabled = False
        CKBinst_5.Enabled = False
        CKBinst_1.CheckState = CheckState.Unchecked
        CKBinst_2.CheckState = CheckState.Unchecked
        CKBinst_3.CheckState = CheckState.Unchecked
        CKBinst_4.CheckState = CheckState.Unchecked
        CKBinst_5.CheckState = CheckState.Unchecked
    End Sub

    Private Sub RBTzona_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTzona_3.CheckedChanged
        zona = "3"
        ' Zone 3 only enables the five boxes and ticks none of them; zona holds just "3", and
        ' which boxes are ticked is held by the check boxes themselves.
        CKBinst_1.Enabled = True
        CKBinst_2.Enabled = True
        CKBinst_3.Enabled = True
        CKBinst_4.Enabled = True
        CKBinst_5.Enabled = True
    End Sub

    Private Sub CKBinst_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinst_1.CheckedChanged
        ' Any tick change on one of the five zone boxes clears LBLtip; the other four handlers do
        ' the same.
        LBLtip.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinst_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinst_2.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinst_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinst_3.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinst_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinst_4.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinst_5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinst_5.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub

    'SCELTA DATI PAI

    Private Sub RBTr_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTr_1.CheckedChanged
        ' The PAI choice stores "1" to "4" in pai; no label or box is reset by this group.
        pai = "1"
    End Sub

    Private Sub RBTr_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTr_2.CheckedChanged
        pai = "2"
    End Sub
    Private Sub RBTr_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTr_3.CheckedChanged
        pai = "3"
    End Sub
    Private Sub RBTr_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTr_4.CheckedChanged
        pai = "4"
    End Sub

    Private Sub RBTalluvio_sì_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTalluvio_sì.CheckedChanged
        alluvio = "-1"
    End Sub

    Private Sub RBTalluvio_no_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTalluvio_no.CheckedChanged
        alluvio = "0"
    End Sub

    'SCELTA INTERVENTI SUCCESSIVI
    Private Sub RBTinterv_sì_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTinterv_sì.CheckedChanged
        ' "sì" enables the year box and the seven intervention check boxes without ticking any,
        ' leaving the user to fill them in.
        interventi = "-1"
        Me.TXBanno_int.Enabled = True
        CKBinterv_1.Enabled = True
        CKBinterv_2.Enabled = True
        CKBinterv_3.Enabled = True
        CKBinterv_4.Enabled = True
        CKBinterv_5.Enabled = True
        CKBinterv_6.Enabled = True
        CKBinterv_7.Enabled = True
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    Private Sub RBTinterv_no_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTinterv_no.CheckedChanged
        ' "no" empties the year box, then disables and unticks the seven boxes, so neither a year
        ' nor an intervention type stays behind from an earlier "sì". Setting Text here does not
        ' pass through the digit filter, which acts only on keystrokes.
        interventi = "0"
        Me.TXBanno_int.Enabled = False
        Me.TXBanno_int.Text = ""
        CKBinterv_1.Enabled = False
        CKBinterv_2.Enabled = False
        CKBinterv_3.Enabled = False
        CKBinterv_4.Enabled = False
        CKBinterv_5.Enabled = False
        CKBinterv_6.Enabled = False
        CKBinterv_7.Enabled = False
        ' Each box that was ticked raises its CKBinterv handler, which only clears LBLinterv, the
        ' same step the last line of this handler performs.
        CKBinterv_1.Checked = False
        CKBinterv_2.Checked = False
        CKBinterv_3.Checked = False
        CKBinterv_4.Checked = False
        CKBinterv_5.Checked = False
        CKBinterv_6.Checked = False
        CKBinterv_7.Checked = False
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinterv_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinterv_1.CheckedChanged
        ' Ticking or unticking any of the seven intervention boxes clears LBLinterv; the handlers
        ' for boxes 2 to 7 are identical.
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinterv_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinterv_2.CheckedChanged
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinterv_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinterv_3.CheckedChanged
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinterv_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinterv_4.CheckedChanged
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinterv_5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinterv_5.CheckedChanged
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinterv_6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinterv_6.CheckedChanged
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinterv_7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CKBinterv_7.CheckedChanged
        Me.LBLinterv.BackColor = Color.Transparent
    End Sub

    'SCELTA GRADO DI ATTENDIBILITA'
    Private Sub RBTverif_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTverif_1.CheckedChanged
        ' Reliability grade "1" to "3", clearing LBLver.
        verifica = "1"
        Me.LBLver.BackColor = Color.Transparent

    End Sub

    Private Sub RBTverif_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTverif_2.CheckedChanged
        verifica = "2"
        Me.LBLver.BackColor = Color.Transparent

    End Sub

    Private Sub RBTverif_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTverif_3.CheckedChanged
        verifica = "3"
        Me.LBLver.BackColor = Color.Transparent

    End Sub

    'SCELTA FUNZIONE STRATEGICA
    Private Sub RBTfun_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTfun_1.CheckedChanged
        ' For strategic functions 1 to 3 the selected option enables its text box as read-only, so
        ' the text is shown but cannot be edited, and deselecting only disables the box, keeping
        ' its text.
        Me.LBLfs.BackColor = Color.Transparent
        ' These handlers test Checked, so one handler both enables the box when its option is
        ' selected and disables it when another function is chosen and this button is unchecked.
        If RBTfun_1.Checked Then
            Me.TXBfun_1.Enabled = True
            Me.TXBfun_1.ReadOnly = True
        Else
            Me.TXBfun_1.Enabled = False
        End If
    End Sub

    Private Sub RBTfun_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTfun_2.CheckedChanged
        Me.LBLfs.BackColor = Color.Transparent
        If RBTfun_2.Checked Then
            Me.TXBfun_2.Enabled = True
            Me.TXBfun_2.ReadOnly = True
        Else
            Me.TXBfun_2.Enabled = False
        End If
    End Sub

    Private Sub RBTfun_3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTfun_3.CheckedChanged
        Me.LBLfs.BackColor = Color.Transparent
        If RBTfun_3.Checked Then
            Me.TXBfun_3.Enabled = True
            Me.TXBfun_3.ReadOnly = True
        Else
            Me.TXBfun_3.Enabled = False
        End If
    End Sub

    Private Sub RBTfun_4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBTfun_4.CheckedChanged
        Me.LBLfs.BackColor = Color.Transparent
        ' Function 4 is the only one whose box becomes editable; its content is still limited to
        ' digits by the shared KeyPress handler.
        If RBTfun_4.Checked Then
            Me.TXBfun_4.Enabled = True
            Me.TXBfun_4.ReadOnly = False
        Else
            Me.TXBfun_4.Enabled = False
            ' Deselecting function 4 also empties its box, which functions 1 to 3 do not do.
            Me.TXBfun_4.Text = ""
        End If
    End Sub

    '' CONTROLLO PER L'IDENTIFICATIVO AGGREGATO (solo quando viene inserita)
    Private Sub TXBid_aggreg_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBid_aggreg.TextChanged
        ' Typing in the aggregate identifier resets only that box's background.
        Me.TXBid_aggreg.BackColor = Color.White
    End Sub

    ' CONTROLLO PER L'IDENTIFICATIVO UNITA'
    Private Sub TXBid_unità_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBid_unità.TextChanged
        ' A change to the unit identifier whitens both TXBid_unità and TXBid_area and clears
        ' LBLpos, so all three are reset by edits in this single box.
        Me.LBLpos.BackColor = Color.Transparent
        Me.TXBid_unità.BackColor = Color.White
        Me.TXBid_area.BackColor = Color.White
    End Sub

    'CONTROLLI PER L'IDENTIFICATIVO INFRASTRUTTURE

    Private Sub TXBid_infra_a_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBid_infra_a.TextChanged
        ' Every edit first whitens the box, removing a yellow set by an earlier check; the
        ' duplicate check runs only when the text is exactly 10 characters long, so shorter
        ' entries are never compared, and neither is an entry that grows to 11.
        Me.TXBid_infra_a.BackColor = Color.White
        If TXBid_infra_a.TextLength = 10 Then controllo_ac_a()
    End Sub

    Private Sub TXBid_infra_b_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBid_infra_b.TextChanged
        ' Same rule for box b: whitened on each edit, checked against the others only at exactly
        ' 10 characters.
        Me.TXBid_infra_b.BackColor = Color.White
        If TXBid_infra_b.TextLength = 10 Then controllo_ac_b()
    End Sub

    Private Sub TXBid_infra_c_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBid_infra_c.TextChanged
        ' Same rule for box c, calling controllo_ac_c at 10 characters.
        Me.TXBid_infra_c.BackColor = Color.White
        If TXBid_infra_c.TextLength = 10 Then controllo_ac_c()
    End Sub

    Private Sub TXBid_infra_d_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXBid_infra_d.TextChanged
        ' Same rule for box d, calling controllo_ac_d at 10 characters.
        Me.TXBid_infra_d.BackColor = Color.White
        If TXBid_infra_d.TextLength = 10 Then controllo_ac_d()
    End Sub

    ''' <summary>
    ''' Compares box a with the other three by string equality and, on any match, warns and colours
    ''' box a yellow; an empty other box never equals a 10-character entry. Example: typing
    ''' "ABCDE12345" into a while c already holds "ABCDE12345" shows the message and yellows a only,
    ''' while c keeps its colour.
    ''' </summary>
    Private Sub controllo_ac_a()
        If (TXBid_infra_a.Text = TXBid_infra_b.Text Or TXBid_infra_a.Text = TXBid_infra_c.Text Or TXBid_infra_a.Text = TXBid_infra_d.Text) Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Me.TXBid_infra_a.BackColor = Color.Yellow
        Else
            ' No match leaves box a white, the same colour the TextChanged handler already set
            ' before calling this check.
            Me.TXBid_infra_a.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The same check from box b's side, against a, c and d; only box b is coloured yellow, even
    ''' when the matching entry sits in another box.
    ''' </summary>
    Private Sub controllo_ac_b()
        If (TXBid_infra_b.Text = TXBid_infra_a.Text Or TXBid_infra_b.Text = TXBid_infra_c.Text Or TXBid_infra_b.Text = TXBid_infra_d.Text) Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Me.TXBid_infra_b.BackColor = Color.Yellow
        Else
            Me.TXBid_infra_b.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The same check from box c's side, against a, b and d; only box c is coloured.
    ''' </summary>
    Private Sub controllo_ac_c()
        If (TXBid_infra_c.Text = TXBid_infra_a.Text Or TXBid_infra_c.Text = TXBid_infra_b.Text Or TXBid_infra_c.Text = TXBid_infra_d.Text) Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Me.TXBid_infra_c.BackColor = Color.Yellow
        Else
            Me.TXBid_infra_c.BackColor = Color.White
        End If
    End Sub
End Class
