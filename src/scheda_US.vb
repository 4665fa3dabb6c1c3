' Handles the controls of one survey-sheet form. Each radio button writes a numeric code into a
' form-level field such as n_interr, alt_piano, strutt_ver, tipo_mur, danno or zona, while yes/no
' pairs store -1 or 0, and answering a question resets its label's background to Transparent. Some
' choices gate others: the RBTspecialis group opens only after RBTspec_sì, the tipo_mur group only
' for strutt_ver 4 or 5, and the CKBinst boxes only for zona 3, and gated controls are unchecked
' when they are closed. Each CKBuso box enables its paired quantity box and zeroes it when
' cleared. Picking a CMBdestin entry looks up its description in the local Access database, and a
' shared KeyPress filter limits the numeric boxes to digits.
Option Explicit On
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Partial Public Class scheda_US
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enabling Panel9 opens the four RBTspecialis choices. The checked one is read into the local
    ''' specialis as 1 to 4, or 0 when none is checked.
    ''' </summary>
    Private Sub RBTspec_sì_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTspec_sì.CheckedChanged

        ' -1 is VB's integer value for True. The string literal is converted to Integer on
        ' assignment.
        Dim spec_n As Integer = "-1"
        Dim specialis As Integer
        If RBTspecialis_1.Checked Then
            specialis = "1"
        ElseIf RBTspecialis_2.Checked Then
            specialis = "2"
        ElseIf RBTspecialis_3.Checked Then
            specialis = "3"
        ElseIf RBTspecialis_4.Checked Then
            specialis = "4"
        Else
            specialis = "0"
        End If

        Panel9.Enabled = True
        LBLspec.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Answering no disables Panel9 and unchecks all four RBTspecialis buttons, so no specialis
    ''' choice stays selected behind the disabled panel. Each uncheck raises that button's own
    ''' CheckedChanged, which only resets LBLspec.
    ''' </summary>
    Private Sub RBTspec_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTspec_no.CheckedChanged

        Dim spec_n As Integer = "0"
        Dim specialis As Integer
        If RBTspecialis_1.Checked Then
            specialis = "1"
        ElseIf RBTspecialis_2.Checked Then
            specialis = "2"
        ElseIf RBTspecialis_3.Checked Then
            specialis = "3"
        ElseIf RBTspecialis_4.Checked Then
            specialis = "4"
        Else
            specialis = "0"
        End If

        Panel9.Enabled = False
        RBTspecialis_1.Checked = False
        RBTspecialis_2.Checked = False
        RBTspecialis_3.Checked = False
        RBTspecialis_4.Checked = False

        LBLspec.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Any change in the specialis group clears the marking on LBLspec. The code 1 is held only in
    ''' a local for the length of this call.
    ''' </summary>
    Private Sub RBTspecialis_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTspecialis_1.CheckedChanged

        Dim specialis As Integer = "1"
        LBLspec.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTspecialis_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTspecialis_2.CheckedChanged

        Dim specialis As Integer = "2"
        LBLspec.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTspecialis_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTspecialis_3.CheckedChanged

        Dim specialis As Integer = "3"
        LBLspec.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTspecialis_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTspecialis_4.CheckedChanged

        Dim specialis As Integer = "4"
        LBLspec.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Each RBTpiani_in button stores its code, 1 to 4, in n_interr. It also resets LBLint and the
    ''' TXBn_piani box to their normal colours, so any marking on this question is cleared once the
    ''' user answers it.
    ''' </summary>
    Private Sub RBTpiani_in_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTpiani_in_1.CheckedChanged

        n_interr = "1"
        LBLint.BackColor = System.Drawing.Color.Transparent
        TXBn_piani.BackColor = System.Drawing.Color.White

    End Sub

    Private Sub RBTpiani_in_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTpiani_in_2.CheckedChanged

        n_interr = "2"
        LBLint.BackColor = System.Drawing.Color.Transparent
        TXBn_piani.BackColor = System.Drawing.Color.White

    End Sub

    Private Sub RBTpiani_in_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTpiani_in_3.CheckedChanged

        n_interr = "3"
        LBLint.BackColor = System.Drawing.Color.Transparent
        TXBn_piani.BackColor = System.Drawing.Color.White

    End Sub

    Private Sub RBTpiani_in_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTpiani_in_4.CheckedChanged

        n_interr = "4"
        LBLint.BackColor = System.Drawing.Color.Transparent
        TXBn_piani.BackColor = System.Drawing.Color.White

    End Sub

    ''' <summary>
    ''' The RBTalt_piano buttons 1 to 4 store codes 1 to 4 in alt_piano and clear LBLalt's
    ''' background.
    ''' </summary>
    Private Sub RBTalt_piano_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTalt_piano_1.CheckedChanged

        alt_piano = "1"
        LBLalt.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTalt_piano_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTalt_piano_2.CheckedChanged

        alt_piano = "2"
        LBLalt.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTalt_piano_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTalt_piano_3.CheckedChanged

        alt_piano = "3"
        LBLalt.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTalt_piano_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTalt_piano_4.CheckedChanged

        alt_piano = "4"
        LBLalt.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Yes/no pairs store -1 for yes and 0 for no, which are VB's integer values of True and False.
    ''' The same pattern is used for cordoli, pilastri, pilotis, soprael and alluvio.
    ''' </summary>
    Private Sub RBTvolume_sì_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTvolume_sì.CheckedChanged

        volume = "-1"

    End Sub

    Private Sub RBTvolume_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTvolume_no.CheckedChanged

        volume = "0"

    End Sub

    ''' <summary>
    ''' strutt_ver 1, 2, 3, 6 and 7 take no tipo_mur, so the code is forced to 0, Panel20 and its
    ''' three buttons are disabled, and the buttons are unchecked. Unchecking a checked button
    ''' raises its tipo_mur handler, which recomputes tipo_mur from the three buttons and also lands
    ''' on 0 once none is checked.
    ''' </summary>
    Private Sub RBTstrutt_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstrutt_1.CheckedChanged

        strutt_ver = "1"
        tipo_mur = "0"
        Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        LBLstr.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Same gating as strutt_ver 1, with code 2 stored in strutt_ver.
    ''' </summary>
    Private Sub RBTstrutt_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstrutt_2.CheckedChanged

        strutt_ver = "2"
        tipo_mur = "0"
        Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        LBLstr.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Same gating as strutt_ver 1, with code 3 stored in strutt_ver.
    ''' </summary>
    Private Sub RBTstrutt_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstrutt_3.CheckedChanged

        strutt_ver = "3"
        tipo_mur = "0"
        Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        LBLstr.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' strutt_ver 4 and 5 re-enable the tipo_mur choices but leave tipo_mur and the buttons' checks
    ''' as they are. A value picked under 4 carries over on a switch to 5. Going 4 then 1 then 5
    ''' leaves tipo_mur at 0, because strutt_ver 1 cleared it.
    ''' </summary>
    Private Sub RBTstrutt_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstrutt_4.CheckedChanged

        strutt_ver = "4"
        Panel20.Enabled = True
        RBTtipo_mur_1.Enabled = True
        RBTtipo_mur_2.Enabled = True
        RBTtipo_mur_3.Enabled = True
        LBLstr.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Same as strutt_ver 4. The user must pick a tipo_mur again if a structure type without one
    ''' was chosen in between.
    ''' </summary>
    Private Sub RBTstrutt_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstrutt_5.CheckedChanged

        strutt_ver = "5"
        Panel20.Enabled = True
        RBTtipo_mur_1.Enabled = True
        RBTtipo_mur_2.Enabled = True
        RBTtipo_mur_3.Enabled = True
        LBLstr.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Same gating as strutt_ver 1, with code 6 stored in strutt_ver.
    ''' </summary>
    Private Sub RBTstrutt_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstrutt_6.CheckedChanged

        strutt_ver = "6"
        tipo_mur = "0"
        Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        LBLstr.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Same gating as strutt_ver 1, with code 7 stored in strutt_ver.
    ''' </summary>
    Private Sub RBTstrutt_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstrutt_7.CheckedChanged

        strutt_ver = "7"
        tipo_mur = "0"
        Panel20.Enabled = False
        RBTtipo_mur_1.Enabled = False
        RBTtipo_mur_2.Enabled = False
        RBTtipo_mur_3.Enabled = False
        RBTtipo_mur_1.Checked = False
        RBTtipo_mur_2.Checked = False
        RBTtipo_mur_3.Checked = False
        LBLstr.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Rather than storing a fixed code, each of the three tipo_mur handlers recomputes the value
    ''' from all three buttons, in priority order 1, 2, 3. The result therefore holds whichever
    ''' button raised the event, including an uncheck. With none checked, for example after
    ''' strutt_ver 1 cleared them, it falls back to 0.
    ''' </summary>
    Private Sub RBTtipo_mur_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTtipo_mur_1.CheckedChanged

        LBLtip_mu.BackColor = System.Drawing.Color.Transparent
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

    ''' <summary>
    ''' Same logic as the RBTtipo_mur_1 handler. Keep the three handlers in step when changing any
    ''' one of them.
    ''' </summary>
    Private Sub RBTtipo_mur_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTtipo_mur_2.CheckedChanged

        LBLtip_mu.BackColor = System.Drawing.Color.Transparent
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

    ''' <summary>
    ''' Same logic as the RBTtipo_mur_1 handler. Keep the three handlers in step when changing any
    ''' one of them.
    ''' </summary>
    Private Sub RBTtipo_mur_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTtipo_mur_3.CheckedChanged

        LBLtip_mu.BackColor = System.Drawing.Color.Transparent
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

    ''' <summary>
    ''' cordoli follows the yes/no rule: -1 for sì, 0 for no.
    ''' </summary>
    Private Sub RBTcordoli_sì_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTcordoli_sì.CheckedChanged

        cordoli = "-1"

    End Sub

    Private Sub RBTcordoli_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTcordoli_no.CheckedChanged

        cordoli = "0"

    End Sub

    ''' <summary>
    ''' pilastri follows the yes/no rule: -1 for sì, 0 for no.
    ''' </summary>
    Private Sub RBTpilastri_sì_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTpilastri_sì.CheckedChanged

        pilastri = "-1"

    End Sub

    Private Sub RBTpilastri_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTpilastri_no.CheckedChanged

        pilastri = "0"

    End Sub

    ''' <summary>
    ''' pilotis follows the yes/no rule: -1 for sì, 0 for no.
    ''' </summary>
    Private Sub RBTpilotis_sì_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTpilotis_sì.CheckedChanged

        pilotis = "-1"

    End Sub

    Private Sub RBTpilotis_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTpilotis_no.CheckedChanged

        pilotis = "0"

    End Sub

    ''' <summary>
    ''' soprael follows the yes/no rule: -1 for sì, 0 for no.
    ''' </summary>
    Private Sub RBTsoprael_sì_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTsoprael_sì.CheckedChanged

        soprael = "-1"

    End Sub

    Private Sub RBTsoprael_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTsoprael_no.CheckedChanged

        soprael = "0"

    End Sub

    ''' <summary>
    ''' The RBTdanno buttons 1 to 4 store codes 1 to 4 in danno and clear LBLdan's marking.
    ''' </summary>
    Private Sub RBTdanno_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTdanno_1.CheckedChanged

        danno = "1"
        LBLdan.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTdanno_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTdanno_2.CheckedChanged

        danno = "2"
        LBLdan.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTdanno_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTdanno_3.CheckedChanged

        danno = "3"
        LBLdan.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTdanno_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTdanno_4.CheckedChanged

        danno = "4"
        LBLdan.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' stato_man takes three codes, 1 to 3, one per RBTstato_man button. Each answer clears
    ''' LBLman's marking.
    ''' </summary>
    Private Sub RBTstato_man_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstato_man_1.CheckedChanged

        stato_man = "1"
        LBLman.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTstato_man_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstato_man_2.CheckedChanged

        stato_man = "2"
        LBLman.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTstato_man_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTstato_man_3.CheckedChanged

        stato_man = "3"
        LBLman.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' morfologia takes three codes, 1 to 3, one per RBTmorf button. Each answer clears LBLmorf's
    ''' marking.
    ''' </summary>
    Private Sub RBTmorf_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTmorf_1.CheckedChanged

        morfologia = "1"
        LBLmorf.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTmorf_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTmorf_2.CheckedChanged

        morfologia = "2"
        LBLmorf.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTmorf_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTmorf_3.CheckedChanged

        morfologia = "3"
        LBLmorf.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Zones 1 and 2 disable the five CKBinst boxes and untick them, so no inst choice survives a
    ''' change to these zones. Each untick raises that box's handler, which resets LBLtip.
    ''' </summary>
    Private Sub RBTzona_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTzona_1.CheckedChanged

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

    ''' <summary>
    ''' Same as zona 1, with code 2 stored in zona.
    ''' </summary>
    Private Sub RBTzona_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTzona_2.CheckedChanged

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

    ''' <summary>
    ''' Zone 3 re-enables the CKBinst boxes without ticking any of them. After leaving zone 1 or 2
    ''' the user must choose again, because those zones cleared the ticks.
    ''' </summary>
    Private Sub RBTzona_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTzona_3.CheckedChanged

        zona = "3"
        CKBinst_1.Enabled = True
        CKBinst_2.Enabled = True
        CKBinst_3.Enabled = True
        CKBinst_4.Enabled = True
        CKBinst_5.Enabled = True

    End Sub

    ''' <summary>
    ''' Ticking or unticking any CKBinst box clears LBLtip's marking. These handlers set no field.
    ''' </summary>
    Private Sub CKBinst_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBinst_1.CheckedChanged

        LBLtip.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBinst_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBinst_2.CheckedChanged

        LBLtip.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBinst_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBinst_3.CheckedChanged

        LBLtip.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBinst_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBinst_4.CheckedChanged

        LBLtip.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBinst_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBinst_5.CheckedChanged

        LBLtip.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' The RBTr buttons 1 to 4 store codes 1 to 4 in pai, with no label reset.
    ''' </summary>
    Private Sub RBTr_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTr_1.CheckedChanged

        pai = "1"

    End Sub

    Private Sub RBTr_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTr_2.CheckedChanged

        pai = "2"

    End Sub

    Private Sub RBTr_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTr_3.CheckedChanged

        pai = "3"

    End Sub

    Private Sub RBTr_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTr_4.CheckedChanged

        pai = "4"

    End Sub

    ''' <summary>
    ''' alluvio follows the yes/no rule: -1 for sì, 0 for no.
    ''' </summary>
    Private Sub RBTalluvio_sì_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTalluvio_sì.CheckedChanged

        alluvio = "-1"

    End Sub

    Private Sub RBTalluvio_no_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBTalluvio_no.CheckedChanged

        alluvio = "0"

    End Sub

    ''' <summary>
    ''' Each CKBuso box gates one quantity box (a to h, b to i, and so on through g to n). Unticking
    ''' disables the box and writes 0 into it, so a cleared use never keeps an old number. Ticking
    ''' only re-enables the box and leaves the 0 for the user to overwrite.
    ''' </summary>
    Private Sub CKBuso_a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBuso_a.CheckedChanged

        If Not CKBuso_a.Checked Then
            TXBuso_h.Enabled = False
            TXBuso_h.Text = "0"
        Else
            TXBuso_h.Enabled = True
        End If

    End Sub

    Private Sub CKBuso_b_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBuso_b.CheckedChanged

        ' The If below overrides this Enabled = True, so the end state matches the other CKBuso
        ' handlers.
        TXBuso_i.Enabled = True
        If Not CKBuso_b.Checked Then
            TXBuso_i.Enabled = False
            TXBuso_i.Text = "0"
        Else
            TXBuso_i.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same gating as CKBuso_a, applied to TXBuso_j.
    ''' </summary>
    Private Sub CKBuso_c_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBuso_c.CheckedChanged

        If Not CKBuso_c.Checked Then
            TXBuso_j.Enabled = False
            TXBuso_j.Text = "0"
        Else
            TXBuso_j.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same gating as CKBuso_a, applied to TXBuso_k.
    ''' </summary>
    Private Sub CKBuso_d_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBuso_d.CheckedChanged

        If Not CKBuso_d.Checked Then
            TXBuso_k.Enabled = False
            TXBuso_k.Text = "0"
        Else
            TXBuso_k.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same gating as CKBuso_a, applied to TXBuso_l.
    ''' </summary>
    Private Sub CKBuso_e_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBuso_e.CheckedChanged

        If Not CKBuso_e.Checked Then
            TXBuso_l.Enabled = False
            TXBuso_l.Text = "0"
        Else
            TXBuso_l.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same gating as CKBuso_a, applied to TXBuso_m.
    ''' </summary>
    Private Sub CKBuso_f_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBuso_f.CheckedChanged

        If Not CKBuso_f.Checked Then
            TXBuso_m.Enabled = False
            TXBuso_m.Text = "0"
        Else
            TXBuso_m.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same gating as CKBuso_a, applied to TXBuso_n.
    ''' </summary>
    Private Sub CKBuso_g_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBuso_g.CheckedChanged

        If Not CKBuso_g.Checked Then
            TXBuso_n.Enabled = False
            TXBuso_n.Text = "0"
        Else
            TXBuso_n.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Like the CKBinst boxes, the eight CKBepoca boxes set no field. Any change in their ticks
    ''' clears LBLepo's marking.
    ''' </summary>
    Private Sub CKBepoca_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBepoca_1.CheckedChanged

        LBLepo.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBepoca_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBepoca_2.CheckedChanged

        LBLepo.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBepoca_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBepoca_3.CheckedChanged

        LBLepo.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBepoca_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBepoca_4.CheckedChanged

        LBLepo.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBepoca_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBepoca_5.CheckedChanged

        LBLepo.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBepoca_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBepoca_6.CheckedChanged

        LBLepo.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBepoca_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBepoca_7.CheckedChanged

        LBLepo.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub CKBepoca_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKBepoca_8.CheckedChanged

        LBLepo.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' The RBTutilizz buttons 1 to 7 store codes 1 to 7 in utilizz and clear LBLuti's marking.
    ''' </summary>
    Private Sub RBTutilizz_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTutilizz_1.CheckedChanged

        utilizz = "1"
        LBLuti.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTutilizz_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTutilizz_2.CheckedChanged

        utilizz = "2"
        LBLuti.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTutilizz_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTutilizz_3.CheckedChanged

        utilizz = "3"
        LBLuti.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTutilizz_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTutilizz_4.CheckedChanged

        utilizz = "4"
        LBLuti.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTutilizz_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTutilizz_5.CheckedChanged

        utilizz = "5"
        LBLuti.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTutilizz_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTutilizz_6.CheckedChanged

        utilizz = "6"
        LBLuti.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub RBTutilizz_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBTutilizz_7.CheckedChanged

        utilizz = "7"
        LBLuti.BackColor = System.Drawing.Color.Transparent

    End Sub

    ''' <summary>
    ''' Each new selection in CMBdestin refreshes LBLuso_a with the description of the chosen code.
    ''' </summary>
    Private Sub CMBdestin_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBdestin.SelectedIndexChanged
        cambia_label_2()
    End Sub

    ''' <summary>
    ''' Looks up the CMBdestin text as Codice in the Decodifiche02 table of CLE_db.mdb and shows the
    ''' matching Descrizione in LBLuso_a.
    ''' </summary>
    Private Sub cambia_label_2()
        Dim connetionString As String
        ' The Jet 4.0 provider opens Access .mdb files. Because the path is built from
        ' Application.StartupPath, the database file must sit in the folder the program starts
        ' from.
        Dim connectionString As String = "data source=" & Application.StartupPath & "\CLE_db.mdb;"
        connetionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & connectionString & "Persist Security Info=False"
        ' sSQL1 is a form-level field, so this call overwrites whatever query text it held before.
        sSQL1 = "SELECT Descrizione FROM Decodifiche02 WHERE Codice = ?"

        Dim cnn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim dbReader As OleDbDataReader
        cnn = New OleDbConnection(connetionString)
        cmd = New OleDbCommand(sSQL1, cnn)
        ' OLE DB binds parameters by position to each ? placeholder, not by name. The @Codice name
        ' is only a label, and the order of the Add calls must match the order of the
        ' placeholders.
        cmd.Parameters.AddWithValue("@Codice", CMBdestin.Text)

        ' A failed open is shown in a message box and not rethrown. The State check below then
        ' skips the query, and LBLuso_a keeps its previous text.
        Try
            cnn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If cnn.State = ConnectionState.Open Then
            Try
                dbReader = cmd.ExecuteReader()
                ' If several rows share the code, the last one read wins. If none match, LBLuso_a
                ' keeps its previous text. A null Descrizione makes GetString throw, and the Catch
                ' shows that error.
                Do While dbReader.Read
                    LBLuso_a.Text = dbReader.GetString(0)
                Loop
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        ' This runs whether or not the open succeeded. Close on a connection that never opened
        ' does nothing.
        cnn.Close()
    End Sub

    ''' <summary>
    ''' A shared KeyPress filter for eleven numeric boxes. Codes 48 to 57 ('0' to '9'), 8
    ''' (backspace) and 24 pass unchanged, and any other character is replaced by code 0 before the
    ''' box receives it. For example, '7' (55) passes, '.' (46) and ',' (44) fall below 48 and
    ''' become 0, and 'a' (97) is above 57 and becomes 0.
    ''' </summary>
    Private Sub TXBn_piani_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBsuperf.KeyPress, TXBaltezza_tot.KeyPress, TXBn_piani.KeyPress, TXBoccup.KeyPress, TXBuso_n.KeyPress, TXBuso_m.KeyPress, TXBuso_l.KeyPress, TXBuso_k.KeyPress, TXBuso_j.KeyPress, TXBuso_i.KeyPress, TXBuso_h.KeyPress
        Dim x As Short = Asc(e.KeyChar)
        ' The And terms mean a code below 48 is zeroed only when it is neither 24 nor 8.
        If x < 48 And x <> 24 And x <> 8 Then x = 0
        If x > 57 Then x = 0
        e.KeyChar = Chr(x)
    End Sub

    ''' <summary>
    ''' Editing the unit id clears the LBLpos marking and resets both TXBid_unità and TXBid_area to
    ''' white.
    ''' </summary>
    Private Sub TXBid_unità_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_unità.TextChanged

        LBLpos.BackColor = System.Drawing.Color.Transparent
        TXBid_unità.BackColor = System.Drawing.Color.White
        TXBid_area.BackColor = System.Drawing.Color.White

    End Sub

    ''' <summary>
    ''' The RBTfronte answer is derived from the length of TXBid_area. Exactly 10 characters selects
    ''' sì, and any other length, including empty, selects no. For example, typing the tenth
    ''' character flips it to sì, and an eleventh flips it back to no. Both buttons are set
    ''' explicitly so the pair always shows one answer.
    ''' </summary>
    Private Sub TXBid_area_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_area.TextChanged

        If TXBid_area.TextLength = 10 Then
            RBTfronte_sì.Checked = True
            RBTfronte_no.Checked = False
        Else
            RBTfronte_sì.Checked = False
            RBTfronte_no.Checked = True
        End If

        ' Because this box drives the fronte answer, editing it clears LBLfro and resets
        ' TXBid_infra_a and TXBid_area to white.
        LBLfro.BackColor = System.Drawing.Color.Transparent
        TXBid_infra_a.BackColor = System.Drawing.Color.White
        TXBid_area.BackColor = System.Drawing.Color.White

    End Sub

End Class
