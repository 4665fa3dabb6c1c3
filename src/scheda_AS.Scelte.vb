Partial Public Class scheda_AS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four combo handlers form a chain: each level hands Elenchi its own combo and code box
    ''' plus those below it, so a region change passes all four pairs and a locality change only its
    ''' own pair and the province and comune codes.
    ''' </summary>
    Private Sub CMBregione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBregione.SelectedIndexChanged
        Elenchi.scelta_regione(CMBregione, TXBistat1, CMBprovincia, TXBistat2, CMBcomune, TXBistat3, CMBlocalità, TXBistat4)
    End Sub
    Private Sub CMBprovincia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBprovincia.SelectedIndexChanged
        Elenchi.scelta_provincia(CMBprovincia, TXBistat2, CMBcomune, TXBistat3, CMBlocalità, TXBistat4)
    End Sub
    Private Sub CMBcomune_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBcomune.SelectedIndexChanged
        Elenchi.scelta_comune(CMBcomune, TXBistat2, TXBistat3, CMBlocalità, TXBistat4)
    End Sub
    Private Sub CMBlocalità_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBlocalità.SelectedIndexChanged
        Elenchi.scelta_località(CMBlocalità, TXBistat2, TXBistat3, TXBistat4)
    End Sub

    ' RBTconnes_1 goes into the field volte and RBTconnes_2 into rifusioni.
    Private Sub RBTconnes_1_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTconnes_1_sì.CheckedChanged
        ' CheckedChanged fires both when a button is checked and when its partner loses the check;
        ' the If lets only the checked one write, so volte ends as "-1" for sì and "0" for no.
        ' These texts match CInt(Boolean) in valori, where True is -1.
        If RBTconnes_1_sì.Checked Then volte = "-1"
    End Sub
    Private Sub RBTconnes_1_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTconnes_1_no.CheckedChanged
        If RBTconnes_1_no.Checked Then volte = "0"
    End Sub
    Private Sub RBTconnes_2_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTconnes_2_sì.CheckedChanged
        If RBTconnes_2_sì.Checked Then rifusioni = "-1"
    End Sub
    Private Sub RBTconnes_2_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTconnes_2_no.CheckedChanged
        If RBTconnes_2_no.Checked Then rifusioni = "0"
    End Sub
    Private Sub RBTregol_1_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_1_sì.CheckedChanged
        ' The same sì/no pattern holds for reg_1 to reg_5, vuln_1 to vuln_6, rinf_1, rinf_2 and
        ' alluvio; each pair writes only its own field.
        If RBTregol_1_sì.Checked Then reg_1 = "-1"
    End Sub
    Private Sub RBTregol_1_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_1_no.CheckedChanged
        If RBTregol_1_no.Checked Then reg_1 = "0"
    End Sub
    Private Sub RBTregol_2_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_2_sì.CheckedChanged
        If RBTregol_2_sì.Checked Then reg_2 = "-1"
    End Sub
    Private Sub RBTregol_2_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_2_no.CheckedChanged
        If RBTregol_2_no.Checked Then reg_2 = "0"
    End Sub
    Private Sub RBTregol_3_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_3_sì.CheckedChanged
        If RBTregol_3_sì.Checked Then reg_3 = "-1"
    End Sub
    Private Sub RBTregol_3_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_3_no.CheckedChanged
        If RBTregol_3_no.Checked Then reg_3 = "0"
    End Sub
    Private Sub RBTregol_4_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_4_sì.CheckedChanged
        If RBTregol_4_sì.Checked Then reg_4 = "-1"
    End Sub
    Private Sub RBTregol_4_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_4_no.CheckedChanged
        If RBTregol_4_no.Checked Then reg_4 = "0"
    End Sub
    Private Sub RBTregol_5_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_5_sì.CheckedChanged
        If RBTregol_5_sì.Checked Then reg_5 = "-1"
    End Sub
    Private Sub RBTregol_5_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTregol_5_no.CheckedChanged
        If RBTregol_5_no.Checked Then reg_5 = "0"
    End Sub
    Private Sub RBTvuln_1_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_1_sì.CheckedChanged
        If RBTvuln_1_sì.Checked Then vuln_1 = "-1"
    End Sub
    Private Sub RBTvuln_1_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_1_no.CheckedChanged
        If RBTvuln_1_no.Checked Then vuln_1 = "0"
    End Sub
    Private Sub RBTvuln_2_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_2_sì.CheckedChanged
        If RBTvuln_2_sì.Checked Then vuln_2 = "-1"
    End Sub
    Private Sub RBTvuln_2_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_2_no.CheckedChanged
        If RBTvuln_2_no.Checked Then vuln_2 = "0"
    End Sub
    Private Sub RBTvuln_3_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_3_sì.CheckedChanged
        If RBTvuln_3_sì.Checked Then vuln_3 = "-1"
    End Sub
    Private Sub RBTvuln_3_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_3_no.CheckedChanged
        If RBTvuln_3_no.Checked Then vuln_3 = "0"
    End Sub
    Private Sub RBTvuln_4_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_4_sì.CheckedChanged
        If RBTvuln_4_sì.Checked Then vuln_4 = "-1"
    End Sub
    Private Sub RBTvuln_4_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_4_no.CheckedChanged
        If RBTvuln_4_no.Checked Then vuln_4 = "0"
    End Sub
    Private Sub RBTvuln_5_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_5_sì.CheckedChanged
        If RBTvuln_5_sì.Checked Then vuln_5 = "-1"
    End Sub
    Private Sub RBTvuln_5_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_5_no.CheckedChanged
        If RBTvuln_5_no.Checked Then vuln_5 = "0"
    End Sub
    Private Sub RBTvuln_6_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_6_sì.CheckedChanged
        If RBTvuln_6_sì.Checked Then vuln_6 = "-1"
    End Sub
    Private Sub RBTvuln_6_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTvuln_6_no.CheckedChanged
        If RBTvuln_6_no.Checked Then vuln_6 = "0"
    End Sub
    Private Sub RBTrinfor_1_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTrinfor_1_sì.CheckedChanged
        If RBTrinfor_1_sì.Checked Then rinf_1 = "-1"
    End Sub
    Private Sub RBTrinfor_1_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTrinfor_1_no.CheckedChanged
        If RBTrinfor_1_no.Checked Then rinf_1 = "0"
    End Sub
    Private Sub RBTrinfor_2_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTrinfor_2_sì.CheckedChanged
        If RBTrinfor_2_sì.Checked Then rinf_2 = "-1"
    End Sub
    Private Sub RBTrinfor_2_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTrinfor_2_no.CheckedChanged
        If RBTrinfor_2_no.Checked Then rinf_2 = "0"
    End Sub
    Private Sub RBTmorf_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTmorf_1.CheckedChanged
        ' The morphology is stored as "1", "2" or "3", not as the -1/0 codes of the yes/no pairs.
        If RBTmorf_1.Checked Then morfologia = "1"
        ' This runs on check and uncheck alike; either way a choice now exists, so the yellow that
        ' riempivuoti puts on LBLmorf when no option is chosen is cleared.
        LBLmorf.BackColor = Color.Transparent
    End Sub
    Private Sub RBTmorf_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTmorf_2.CheckedChanged
        If RBTmorf_2.Checked Then morfologia = "2"
        LBLmorf.BackColor = Color.Transparent
    End Sub
    Private Sub RBTmorf_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTmorf_3.CheckedChanged
        If RBTmorf_3.Checked Then morfologia = "3"
        LBLmorf.BackColor = Color.Transparent
    End Sub
    Private Sub RBTr_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_1.CheckedChanged
        ' pai takes "1" to "4" from the four RBTr buttons and is saved in the pai column.
        If RBTr_1.Checked Then pai = "1"
    End Sub
    Private Sub RBTr_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_2.CheckedChanged
        If RBTr_2.Checked Then pai = "2"
    End Sub
    Private Sub RBTr_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_3.CheckedChanged
        If RBTr_3.Checked Then pai = "3"
    End Sub
    Private Sub RBTr_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTr_4.CheckedChanged
        If RBTr_4.Checked Then pai = "4"
    End Sub
    Private Sub RBTalluvio_sì_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTalluvio_sì.CheckedChanged
        If RBTalluvio_sì.Checked Then alluvio = "-1"
    End Sub
    Private Sub RBTalluvio_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTalluvio_no.CheckedChanged
        If RBTalluvio_no.Checked Then alluvio = "0"
    End Sub

    ''' <summary>
    ''' Zones 1 and 2 have no instability, so the CKBinst boxes are cleared and disabled; zone 3
    ''' enables them again.
    ''' </summary>
    Private Sub RBTzona_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTzona_1.CheckedChanged, RBTzona_2.CheckedChanged, RBTzona_3.CheckedChanged
        ' One click raises CheckedChanged twice, for the button losing the check and for the one
        ' gaining it; leaving on the unchecked one makes the rest run once per change. sender is
        ' an Object, so Checked is read late-bound.
        If Not sender.Checked Then Exit Sub
        If RBTzona_1.Checked Then zona = "1"
        If RBTzona_2.Checked Then zona = "2"
        If RBTzona_3.Checked Then zona = "3"
        For Each ckb As CheckBox In New CheckBox() {CKBinst_1, CKBinst_2, CKBinst_3, CKBinst_4, CKBinst_5}
            ' Example: picking zone 1 disables all five boxes and clears any ticks; picking zone 3
            ' enables them. Unticking a box here also fires CKBinst_CheckedChanged.
            ckb.Enabled = RBTzona_3.Checked
            ' Clearing here keeps old instability types out of the saved inst_ columns, which
            ' valori reads from Checked regardless of Enabled.
            If Not RBTzona_3.Checked Then ckb.Checked = False
        Next
        ' Reached only for a newly checked zone, which clears riempivuoti's missing-zone mark.
        LBLzon.BackColor = Color.Transparent
    End Sub

    Private Sub CKBinst_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKBinst_1.CheckedChanged, CKBinst_2.CheckedChanged, CKBinst_3.CheckedChanged, CKBinst_4.CheckedChanged, CKBinst_5.CheckedChanged
        ' Any tick or untick clears the missing-type mark; riempivuoti sets it again on the next
        ' save if zone 3 still has no box ticked.
        LBLtip.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' The numeric boxes start at "0": the placeholder is cleared on entry and put back when the
    ''' box is left empty.
    ''' </summary>
    Private Sub TXBnumeri_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBaltezza.GotFocus, TXBaltreUS.GotFocus, TXBca.GotFocus, TXBedifici_st.GotFocus, TXBmurat.GotFocus, TXBpiani_max.GotFocus, TXBpiani_min.GotFocus, TXBsuperf.GotFocus, TXBunità_GL.GotFocus, TXBunità_st.GotFocus, TXBlungh.GotFocus
        ' sender is an Object, so Text is read late-bound. Clearing a "0" fires TextChanged, which
        ' sets the box back to White, so entering a box flagged yellow for a zero already removes
        ' the mark.
        If sender.Text = "0" Then
            sender.Text = ""
        End If
    End Sub
    Private Sub TXBnumeri_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBaltezza.LostFocus, TXBaltreUS.LostFocus, TXBca.LostFocus, TXBedifici_st.LostFocus, TXBmurat.LostFocus, TXBpiani_max.LostFocus, TXBpiani_min.LostFocus, TXBsuperf.LostFocus, TXBunità_GL.LostFocus, TXBunità_st.LostFocus, TXBlungh.LostFocus
        ' riempivuoti does the same for boxes never focused, so empty numeric text does not reach
        ' CInt in valori.
        If sender.Text = "" Then
            sender.Text = "0"
        End If
    End Sub
    ''' <summary>Digits and Backspace only; any other key is dropped.</summary>
    Private Sub TXBnumeri_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXBaltezza.KeyPress, TXBaltreUS.KeyPress, TXBca.KeyPress, TXBedifici_st.KeyPress, TXBmurat.KeyPress, TXBpiani_max.KeyPress, TXBpiani_min.KeyPress, TXBsuperf.KeyPress, TXBunità_GL.KeyPress, TXBunità_st.KeyPress, TXBlungh.KeyPress, TXBsezione.KeyPress
        ' Example: "5" is 53 and stays; "a" is 97 and a space is 32, and both become 0; Backspace,
        ' 8, passes. Only typed keys are filtered, not text set by code such as the "0"
        ' placeholders.
        Dim x As Short = Asc(e.KeyChar)
        If x < 48 And x <> 24 And x <> 8 Then x = 0
        If x > 57 Then x = 0
        e.KeyChar = Chr(x)
    End Sub
    ''' <summary>
    ''' Editing a box removes the yellow riempivuoti gives a zero; the floor boxes are reset by
    ''' TXBpiani_TextChanged instead.
    ''' </summary>
    Private Sub TXBnumeri_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBaltezza.TextChanged, TXBaltreUS.TextChanged, TXBca.TextChanged, TXBedifici_st.TextChanged, TXBmurat.TextChanged, TXBsuperf.TextChanged, TXBunità_GL.TextChanged, TXBunità_st.TextChanged
        sender.BackColor = Color.White
    End Sub
    ''' <summary>The floor check colours both boxes, so editing either clears both.</summary>
    Private Sub TXBpiani_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBpiani_min.TextChanged, TXBpiani_max.TextChanged
        ' This clears both the Chartreuse of controllo_errori_1 and the yellow of riempivuoti;
        ' resetting both keeps celle_gialle, which reads only the minimum box, from reporting a
        ' pair already edited.
        TXBpiani_min.BackColor = Color.White
        TXBpiani_max.BackColor = Color.White
    End Sub

    Private Sub TXBid_aggreg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_aggreg.TextChanged
        ' Clears the OrangeRed mark that BTTsalva_Click sets when the ID is missing.
        TXBid_aggreg.BackColor = Color.White
    End Sub
    Private Sub TXBid_aggreg_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_aggreg.LostFocus
        ' Example: "123" becomes "0000000123"; an empty box stays empty so BTTsalva_Click still
        ' rejects it, and text of 10 or more characters is left as is.
        If TXBid_aggreg.TextLength < 10 And TXBid_aggreg.TextLength <> 0 Then
            TXBid_aggreg.Text = TXBid_aggreg.Text.PadLeft(10, "0"c)
        End If
    End Sub
    Private Sub TXBid_aggreg_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_aggreg_2.GotFocus
        ' "00" is the suffix placeholder, cleared on entry like the "0" of the numeric boxes.
        If TXBid_aggreg_2.Text = "00" Then
            TXBid_aggreg_2.Text = ""
        End If
    End Sub
    Private Sub TXBid_aggreg_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_aggreg_2.LostFocus
        ' Example: "" gives "00" and "7" gives "07", so a suffix left empty or typed short still
        ' adds two characters to the key built by codiceID and to ID_aggr.
        If TXBid_aggreg_2.Text = "" Then
            TXBid_aggreg_2.Text = "00"
        ElseIf TXBid_aggreg_2.TextLength < 2 Then
            TXBid_aggreg_2.Text = TXBid_aggreg_2.Text.PadLeft(2, "0"c)
        End If
    End Sub
    Private Sub TXBid_area_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_area.LostFocus
        ' Same padding as the aggregate ID; an empty area ID is allowed and saved as empty text.
        If TXBid_area.TextLength < 10 And TXBid_area.TextLength <> 0 Then
            TXBid_area.Text = TXBid_area.Text.PadLeft(10, "0"c)
        End If
    End Sub

    ''' <summary>The infrastructure boxes open in turn: entering one enables the next.</summary>
    Private Sub TXBid_infra_a_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.GotFocus
        ' Enabling happens on entry rather than on typing, so merely passing through a box opens
        ' the next one.
        TXBid_infra_b.Enabled = True
    End Sub
    Private Sub TXBid_infra_b_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_b.GotFocus
        TXBid_infra_c.Enabled = True
    End Sub
    Private Sub TXBid_infra_c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_c.GotFocus
        TXBid_infra_d.Enabled = True
    End Sub
    Private Sub TXBid_infra_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.LostFocus, TXBid_infra_b.LostFocus, TXBid_infra_c.LostFocus, TXBid_infra_d.LostFocus
        ' Padding changes the text, which fires TXBid_infra_TextChanged: typing "45" in b while a
        ' holds "0000000045" gives a duplicate warning as soon as b is left.
        If sender.TextLength < 10 And sender.TextLength <> 0 Then
            sender.Text = sender.Text.PadLeft(10, "0"c)
        ElseIf sender.Text = "" Then
            ' An emptied box drops a yellow duplicate mark, since TXBid_infra_TextChanged exits
            ' before touching the colour for any length other than 10.
            sender.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' A complete (10 character) infrastructure ID already typed in another of the four boxes is
    ''' reported and marked yellow.
    ''' </summary>
    Private Sub TXBid_infra_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.TextChanged, TXBid_infra_b.TextChanged, TXBid_infra_c.TextChanged, TXBid_infra_d.TextChanged
        ' Shorter text is not compared, so partial input raises no warning while typing.
        If sender.TextLength <> 10 Then Exit Sub
        Dim ripetuto As Boolean = False
        For Each altro As TextBox In New TextBox() {TXBid_infra_a, TXBid_infra_b, TXBid_infra_c, TXBid_infra_d}
            ' IsNot compares references, so the box is skipped only against itself; an empty other
            ' box cannot match ten characters.
            If altro IsNot sender And altro.Text = sender.Text Then ripetuto = True
        Next
        If ripetuto Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            ' Only the edited box is marked; the other box holding the same ID keeps its colour.
            sender.BackColor = Color.Yellow
        Else
            ' A unique ID clears a mark left by an earlier duplicate.
            sender.BackColor = Color.White
        End If
    End Sub

End Class
