Partial Public Class scheda_AC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Una scheda nuova prende regione, provincia e comune della CLE corrente e la data di oggi;
    ''' una scheda aperta da Modifica (TXBid_ac pieno) tiene i dati caricati. In entrambi i casi
    ''' CMBlocalità elenca le località del comune.
    ''' </summary>
    Private Sub scheda_AC_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' An empty TXBid_ac marks a new sheet. A sheet opened for editing already has its ID and
        ' place filled, so this block is skipped and the loaded values stay.
        If TXBid_ac.Text = "" Then
            ' DropDown style lets Text show a value that is not among the list items. Disabling
            ' the combos means a new sheet's place can only come from the current CLE.
            CMBregione.DropDownStyle = ComboBoxStyle.DropDown
            CMBregione.Enabled = False
            CMBprovincia.DropDownStyle = ComboBoxStyle.DropDown
            CMBprovincia.Enabled = False
            CMBcomune.DropDownStyle = ComboBoxStyle.DropDown
            CMBcomune.Enabled = False
            ' The CLE ID is read from the TXBid_CLE box of the Cle form. Each place combo is
            ' passed together with its ISTAT code box.
            Elenchi.luogo_CLE(Cle.TXBid_CLE.Text, CMBregione, TXBistat1, CMBprovincia, TXBistat2, CMBcomune, TXBistat3)
            ' Today has no time part, so a new sheet starts dated at midnight of the current day.
            DTPdata.Value = Today
        End If
        ' The list is reloaded for the province and comune codes in TXBistat2 and TXBistat3.
        ' Reloading may clear the combo's text, so the località is kept here and put back after.
        Dim località As String = CMBlocalità.Text
        Elenchi.carica_località(CMBlocalità, TXBistat2.Text, TXBistat3.Text)
        ' Setting Text to a value found in the new list selects that item. That can raise
        ' SelectedIndexChanged and so run scelta_località.
        CMBlocalità.Text = località
    End Sub

    Private Sub CMBlocalità_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBlocalità.SelectedIndexChanged
        ' TXBistat4 is the box compila saves as cod_local, so this is where the chosen località
        ' reaches the row.
        Elenchi.scelta_località(CMBlocalità, TXBistat2, TXBistat3, TXBistat4)
    End Sub

    ''' <summary>
    ''' Each option handler stores its group's code as text in a form field (here tipo), which
    ''' compila and modifica concatenate into the SQL. For example, choosing RBTtipo_2 makes tipo
    ''' "2" and the row's tipo_infra '2'. The handler does not test Checked, so it also runs when
    ''' the button is unchecked, and the field keeps what the last handler to run wrote.
    ''' </summary>
    Private Sub RBTtipo_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTtipo_1.CheckedChanged
        tipo = "1"
        ' The label colour goes back to Transparent on any change in the group.
        LBLtipoinfra.BackColor = Color.Transparent
    End Sub
    Private Sub RBTtipo_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTtipo_2.CheckedChanged
        tipo = "2"
        LBLtipoinfra.BackColor = Color.Transparent
    End Sub

    Private Sub RBTpav_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpav_1.CheckedChanged
        pavimentazione = "1"
        LBLpav_per.BackColor = Color.Transparent
    End Sub
    Private Sub RBTpav_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpav_2.CheckedChanged
        pavimentazione = "2"
        LBLpav_per.BackColor = Color.Transparent
    End Sub
    Private Sub RBTpav_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpav_3.CheckedChanged
        pavimentazione = "3"
        LBLpav_per.BackColor = Color.Transparent
    End Sub
    Private Sub RBTpav_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTpav_4.CheckedChanged
        pavimentazione = "4"
        LBLpav_per.BackColor = Color.Transparent
    End Sub

    Private Sub RBTostacoli_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTostacoli_1.CheckedChanged
        ostacoli = "1"
        LBLost_dis.BackColor = Color.Transparent
    End Sub
    Private Sub RBTostacoli_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTostacoli_2.CheckedChanged
        ostacoli = "2"
        LBLost_dis.BackColor = Color.Transparent
    End Sub
    Private Sub RBTostacoli_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTostacoli_3.CheckedChanged
        ostacoli = "3"
        LBLost_dis.BackColor = Color.Transparent
    End Sub
    Private Sub RBTostacoli_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTostacoli_4.CheckedChanged
        ostacoli = "4"
        LBLost_dis.BackColor = Color.Transparent
    End Sub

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

    ''' <summary>Le zone 1 e 2 spengono e puliscono i tipi di instabilità; la zona 3 li accende.</summary>
    Private Sub RBTzona_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTzona_1.CheckedChanged
        ' Zone 1 or 2 disables the instability boxes and unchecks them, so inst_fran to inst_cav
        ' are saved as 0.
        zona = "1"
        instabilità(False)
    End Sub
    Private Sub RBTzona_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTzona_2.CheckedChanged
        zona = "2"
        instabilità(False)
    End Sub
    Private Sub RBTzona_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTzona_3.CheckedChanged
        ' Zone 3 only re-enables the boxes. Whatever was unchecked by zone 1 or 2 stays unchecked.
        zona = "3"
        instabilità(True)
    End Sub
    Private Sub instabilità(ByVal attiva As Boolean)
        ' Clearing happens only when disabling. Setting Unchecked raises CheckedChanged on each
        ' box that changes, so CKBinst_CheckedChanged also resets LBLtip.
        For Each ckb As CheckBox In New CheckBox() {CKBinst_1, CKBinst_2, CKBinst_3, CKBinst_4, CKBinst_5}
            ckb.Enabled = attiva
            If Not attiva Then ckb.CheckState = System.Windows.Forms.CheckState.Unchecked
        Next
        LBLzon.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' A single handler serves all five instability boxes through its Handles list.
    ''' </summary>
    Private Sub CKBinst_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKBinst_1.CheckedChanged, CKBinst_2.CheckedChanged, CKBinst_3.CheckedChanged, CKBinst_4.CheckedChanged, CKBinst_5.CheckedChanged
        LBLtip.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' falda is written to the falda column as "1" to "3", with the same pattern as the groups
    ''' above.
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

    ''' <summary>
    ''' The PAI group has no label to reset. pai goes into the pai column as "1" to "4".
    ''' </summary>
    Private Sub RBTr_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_1.CheckedChanged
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

    Private Sub RBTalluvio_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTalluvio_sì.CheckedChanged
        ' -1 and 0 are the values Jet uses for True and False.
        alluvio = "-1"
    End Sub
    Private Sub RBTalluvio_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTalluvio_no.CheckedChanged
        alluvio = "0"
    End Sub

    ''' <summary>Solo cifre, Backspace e il codice 24 passano; compila converte questi campi con CInt.</summary>
    Private Sub TXBnumeri_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBelem_1.KeyPress, TXBelem_2.KeyPress, TXBelem_3.KeyPress, TXBelem_4.KeyPress, TXBn_aggreg.KeyPress, TXBn_manuf.KeyPress, TXBpendenza.KeyPress
        ' Asc gives the typed character's code. 48 to 57 are the digits, 8 is Backspace and
        ' Keys.FinalMode is 24. Every other code is turned into 0.
        Dim ok As Int16
        ok = Asc(e.KeyChar)
        ' For example, '-' (45) fails the first test and 'a' (97) the second, so both become
        ' Chr(0), while '7' (55) passes both and is kept.
        If (ok < 48 And ok <> System.Windows.Forms.Keys.FinalMode And ok <> System.Windows.Forms.Keys.Back) Then
            ok = 0
        ElseIf ok > 57 Then
            ok = 0
        End If
        ' Writing the result back into KeyChar makes the box receive Chr(0) in place of any
        ' rejected key.
        e.KeyChar = Chr(ok)
    End Sub

End Class
