' Validates and normalizes the structural-unit form while the user types and moves between boxes,
' then runs the save sequence. Identifier boxes are zero-padded when the user leaves them. An
' infrastructure box that reaches ten characters is checked against the other three boxes. Numeric
' boxes swap a "0" placeholder for empty text on focus and put it back when left empty. The save
' button runs, in order, the required-field check, controllo_errori_1, celle_gialle and
' controllo_ID, which either checks the database for the same key before inserting or asks to
' update an existing record. Background colors double as state, because later checks read colors
' set by earlier ones.
Imports System.Data.OleDb
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Exception

Partial Public Class scheda_US
    Inherits System.Windows.Forms.Form

    Private Sub TXBid_infra_a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.TextChanged
        ' Any edit clears the highlight that the save checks left on this box, the area box and
        ' their label, so the error marks go away as soon as the user starts correcting them.
        LBLfro.BackColor = Color.Transparent
        TXBid_infra_a.BackColor = Color.White
        TXBid_area.BackColor = Color.White
        ' The radio buttons follow this box: only a full ten-character identifier marks the unit
        ' as fronting, and anything shorter, including empty, marks it as not fronting. Padding in
        ' the LostFocus handler changes the text and fires this handler again, so "123" becomes
        ' "0000000123" and then reaches the duplicate check here.
        If TXBid_infra_a.TextLength = 10 Then
            RBTfronte_sì.Checked = True
            RBTfronte_no.Checked = False
            controllo_ac_a()
        Else
            RBTfronte_sì.Checked = False
            RBTfronte_no.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same trigger as for box a, including after LostFocus has padded a shorter entry to ten
    ''' characters, but the fronting radio buttons are not changed.
    ''' </summary>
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

    Private Sub controllo_ac_a()
        ' This box holds ten characters when the method is called, so an empty sibling box can
        ' never match and only an identical identifier in b, c or d counts as a duplicate. Yellow
        ' is not one of the colors that the save checks below read.
        If (TXBid_infra_a.Text = TXBid_infra_b.Text) Or (TXBid_infra_a.Text = TXBid_infra_c.Text) Or (TXBid_infra_a.Text = TXBid_infra_d.Text) Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            TXBid_infra_a.BackColor = Color.Yellow
        Else
            TXBid_infra_a.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Works like controllo_ac_a for box b. Only box b's own color changes, so a sibling already
    ''' flagged yellow keeps that color until its own check runs again or it is emptied when the
    ''' user leaves it.
    ''' </summary>
    Private Sub controllo_ac_b()
        If (TXBid_infra_b.Text = TXBid_infra_a.Text) Or (TXBid_infra_b.Text = TXBid_infra_c.Text) Or (TXBid_infra_b.Text = TXBid_infra_d.Text) Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            TXBid_infra_b.BackColor = Color.Yellow
        Else
            TXBid_infra_b.BackColor = Color.White
        End If
    End Sub

    Private Sub controllo_ac_c()
        If (TXBid_infra_c.Text = TXBid_infra_a.Text) Or (TXBid_infra_c.Text = TXBid_infra_b.Text) Or (TXBid_infra_c.Text = TXBid_infra_d.Text) Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            TXBid_infra_c.BackColor = Color.Yellow
        Else
            TXBid_infra_c.BackColor = Color.White
        End If
    End Sub

    Private Sub controllo_ac_d()
        If (TXBid_infra_d.Text = TXBid_infra_a.Text) Or (TXBid_infra_d.Text = TXBid_infra_b.Text) Or (TXBid_infra_d.Text = TXBid_infra_c.Text) Then
            MessageBox.Show("Attenzione: l'identificativo per l'infrastruttura è già stato inserito", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            TXBid_infra_d.BackColor = Color.Yellow
        Else
            TXBid_infra_d.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Clears the highlight set by the floor-count check. celle_gialle relies on these two colors
    ''' to decide whether the floors message applies, so this reset is what lets a corrected value
    ''' pass.
    ''' </summary>
    Private Sub TXBn_piani_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBn_piani.TextChanged
        TXBn_piani.BackColor = Color.White
        LBLint.BackColor = Color.Transparent
    End Sub

    Private Sub TXBaltezza_tot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBaltezza_tot.TextChanged
        TXBaltezza_tot.BackColor = Color.White
    End Sub

    Private Sub TXBsuperf_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXBsuperf.TextChanged
        TXBsuperf.BackColor = Color.White
    End Sub

    Private Sub TXBn_piani_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBn_piani.GotFocus
        ' Together with the matching LostFocus handler, "0" acts as a placeholder: it is removed
        ' when the box is entered so the user can type directly, and it is put back when the box
        ' is left empty.
        If TXBn_piani.Text = "0" Then
            TXBn_piani.Text = ""
        End If
    End Sub

    Private Sub TXBaltezza_tot_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBaltezza_tot.GotFocus
        If TXBaltezza_tot.Text = "0" Then
            TXBaltezza_tot.Text = ""
        End If
    End Sub

    Private Sub TXBsuperf_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBsuperf.GotFocus
        If TXBsuperf.Text = "0" Then
            TXBsuperf.Text = ""
        End If
    End Sub

    Private Sub TXBoccup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBoccup.GotFocus
        If TXBoccup.Text = "0" Then
            TXBoccup.Text = ""
        End If
    End Sub

    Private Sub TXBuso_h_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_h.GotFocus
        If TXBuso_h.Text = "0" Then
            TXBuso_h.Text = ""
        End If
    End Sub

    Private Sub TXBuso_i_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_i.GotFocus
        If TXBuso_i.Text = "0" Then
            TXBuso_i.Text = ""
        End If
    End Sub

    Private Sub TXBuso_j_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_j.GotFocus
        If TXBuso_j.Text = "0" Then
            TXBuso_j.Text = ""
        End If
    End Sub

    Private Sub TXBuso_k_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_k.GotFocus
        If TXBuso_k.Text = "0" Then
            TXBuso_k.Text = ""
        End If
    End Sub

    Private Sub TXBuso_l_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_l.GotFocus
        If TXBuso_l.Text = "0" Then
            TXBuso_l.Text = ""
        End If
    End Sub

    Private Sub TXBuso_m_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_m.GotFocus
        If TXBuso_m.Text = "0" Then
            TXBuso_m.Text = ""
        End If
    End Sub

    Private Sub TXBuso_n_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_n.GotFocus
        If TXBuso_n.Text = "0" Then
            TXBuso_n.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Entering each infrastructure box enables the next one, so boxes b, c and d open one at a
    ''' time in order, and d becomes available only after c has received focus.
    ''' </summary>
    Private Sub TXBid_infra_a_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.GotFocus
        TXBid_infra_b.Enabled = True
    End Sub

    Private Sub TXBid_infra_b_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_b.GotFocus
        TXBid_infra_c.Enabled = True
    End Sub

    Private Sub TXBid_infra_c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_c.GotFocus
        TXBid_infra_d.Enabled = True
    End Sub

    Private Sub TXBid_aggreg_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_aggreg_2.GotFocus
        ' Same placeholder pattern as the numeric boxes, but with two zeros to match the two-digit
        ' width of this sub-identifier.
        If TXBid_aggreg_2.Text = "00" Then
            TXBid_aggreg_2.Text = ""
        End If
    End Sub

    Private Sub TXBn_piani_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBn_piani.LostFocus
        ' Keeps the floor count from being empty after the box is left, which controllo_errori_1
        ' needs when it converts this text to an Integer.
        If TXBn_piani.Text = "" Then
            TXBn_piani.Text = "0"
        End If
    End Sub

    Private Sub TXBaltezza_tot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBaltezza_tot.LostFocus
        If TXBaltezza_tot.Text = "" Then
            TXBaltezza_tot.Text = "0"
        End If
    End Sub

    Private Sub TXBsuperf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBsuperf.LostFocus
        If TXBsuperf.Text = "" Then
            TXBsuperf.Text = "0"
        End If
    End Sub

    Private Sub TXBoccup_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBoccup.LostFocus
        If TXBoccup.Text = "" Then
            TXBoccup.Text = "0"
        End If
    End Sub

    Private Sub TXBuso_h_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_h.LostFocus
        If TXBuso_h.Text = "" Then
            TXBuso_h.Text = "0"
        End If
    End Sub

    Private Sub TXBuso_i_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_i.LostFocus
        If TXBuso_i.Text = "" Then
            TXBuso_i.Text = "0"
        End If
    End Sub

    Private Sub TXBuso_j_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_j.LostFocus
        If TXBuso_j.Text = "" Then
            TXBuso_j.Text = "0"
        End If
    End Sub

    Private Sub TXBuso_k_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_k.LostFocus
        If TXBuso_k.Text = "" Then
            TXBuso_k.Text = "0"
        End If
    End Sub

    Private Sub TXBuso_l_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_l.LostFocus
        If TXBuso_l.Text = "" Then
            TXBuso_l.Text = "0"
        End If
    End Sub

    Private Sub TXBuso_m_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_m.LostFocus
        If TXBuso_m.Text = "" Then
            TXBuso_m.Text = "0"
        End If
    End Sub

    Private Sub TXBuso_n_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBuso_n.LostFocus
        If TXBuso_n.Text = "" Then
            TXBuso_n.Text = "0"
        End If
    End Sub

    Private Sub TXBid_aggreg_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_aggreg.LostFocus
        ' Pads a partial aggregate identifier to its fixed ten-character width, so "42" becomes
        ' "0000000042". An empty box stays empty so that the required-field check on save can
        ' still flag it.
        If TXBid_aggreg.TextLength < 10 And TXBid_aggreg.TextLength <> 0 Then
            TXBid_aggreg.Text = TXBid_aggreg.Text.PadLeft(10, "0"c)
        End If
    End Sub

    Private Sub TXBid_aggreg_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_aggreg_2.LostFocus
        ' Empty becomes the "00" placeholder and a single digit is padded, so "5" becomes "05".
        ' The result is appended to the aggregate identifier both in the database key and in the
        ' composite ID.
        If TXBid_aggreg_2.Text = "" Then
            TXBid_aggreg_2.Text = "00"
        ElseIf TXBid_aggreg_2.TextLength < 2 Then
            TXBid_aggreg_2.Text = TXBid_aggreg_2.Text.PadLeft(2, "0"c)
        End If
    End Sub

    Private Sub TXBid_unità_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_unità.LostFocus
        ' Pads to three digits, so "7" becomes "007". The value can then be compared against
        ' "999", the identifier reserved for isolated units, and fits the composite ID.
        If TXBid_unità.TextLength < 3 And TXBid_unità.TextLength <> 0 Then
            TXBid_unità.Text = TXBid_unità.Text.PadLeft(3, "0"c)
        End If
    End Sub

    Private Sub TXBid_area_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_area.LostFocus
        ' Pads to ten characters like the infrastructure boxes. An empty box stays empty because
        ' the fronting rule tests this box for empty text.
        If TXBid_area.TextLength < 10 And TXBid_area.TextLength <> 0 Then
            TXBid_area.Text = TXBid_area.Text.PadLeft(10, "0"c)
        End If
    End Sub

    Private Sub TXBid_infra_a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_a.LostFocus
        ' Padding changes the text, which fires the TextChanged handler, so a padded identifier
        ' gets the fronting update and the duplicate check. An emptied box is set back to white
        ' because the duplicate check never runs on empty text and would otherwise leave a yellow
        ' mark in place.
        If TXBid_infra_a.TextLength < 10 And TXBid_infra_a.TextLength <> 0 Then
            TXBid_infra_a.Text = TXBid_infra_a.Text.PadLeft(10, "0"c)
        ElseIf TXBid_infra_a.Text = "" Then
            TXBid_infra_a.BackColor = Color.White
        End If
    End Sub

    Private Sub TXBid_infra_b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_b.LostFocus
        If TXBid_infra_b.TextLength < 10 And TXBid_infra_b.TextLength <> 0 Then
            TXBid_infra_b.Text = TXBid_infra_b.Text.PadLeft(10, "0"c)
        ElseIf TXBid_infra_b.Text = "" Then
            TXBid_infra_b.BackColor = Color.White
        End If
    End Sub

    Private Sub TXBid_infra_c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_c.LostFocus
        If TXBid_infra_c.TextLength < 10 And TXBid_infra_c.TextLength <> 0 Then
            TXBid_infra_c.Text = TXBid_infra_c.Text.PadLeft(10, "0"c)
        ElseIf TXBid_infra_c.Text = "" Then
            TXBid_infra_c.BackColor = Color.White
        End If
    End Sub

    Private Sub TXBid_infra_d_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXBid_infra_d.LostFocus
        If TXBid_infra_d.TextLength < 10 And TXBid_infra_d.TextLength <> 0 Then
            TXBid_infra_d.Text = TXBid_infra_d.Text.PadLeft(10, "0"c)
        ElseIf TXBid_infra_d.Text = "" Then
            TXBid_infra_d.BackColor = Color.White
        End If
    End Sub

    Private Sub BTTsalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTTsalva.Click
        ' messaggio_1 and messaggio_2 stay Nothing when their field is filled. String
        ' concatenation treats Nothing as empty, so only the missing fields appear in the list.
        Dim messaggio_1, messaggio_2 As String
        If TXBid_aggreg.Text = "" Then
            messaggio_1 = vbLf & "- l'identificativo dell'aggregato (campo 6)"
            TXBid_aggreg.BackColor = Color.OrangeRed
        End If
        If TXBid_unità.Text = "" Then
            messaggio_2 = vbLf & "- l'identificativo dell'unità strutturale (campo 7)"
            TXBid_unità.BackColor = Color.OrangeRed
        End If

        ' The decision reads the background colors rather than the messages, so the outcome
        ' depends on whatever color the two boxes carry at this moment, including a color set on
        ' an earlier click.
        If TXBid_aggreg.BackColor = Color.OrangeRed Or TXBid_unità.BackColor = Color.OrangeRed Then
            MessageBox.Show("Per poter salvare i dati, è necessario inserire:" + vbLf + messaggio_1 + messaggio_2, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            ' Order matters: controllo_errori_1 colors the floor-count box and its label, and
            ' celle_gialle then reads those colors to build its message and to decide whether to
            ' go on to controllo_ID.
            controllo_errori_1()
            celle_gialle()
        End If

    End Sub

    Private Sub controllo_errori_1()
        Dim messaggio_3, messaggio_4, messaggio_5 As String
        Dim n_piani_in_2 As Integer
        Dim piani_in As Integer
        ' The text is converted to an Integer implicitly. The LostFocus handler keeps it at least
        ' "0", but non-numeric text would raise an InvalidCastException at this line.
        n_piani_in_2 = TXBn_piani.Text
        ' Maps the four underground-floor options to 0 through 3. If none is checked, piani_in
        ' keeps its default of 0, and that skips the floor check below.
        If RBTpiani_in_1.Checked = True Then
            piani_in = ("0")
        ElseIf RBTpiani_in_2.Checked = True Then
            piani_in = ("1")
        ElseIf RBTpiani_in_3.Checked = True Then
            piani_in = ("2")
        ElseIf RBTpiani_in_4.Checked = True Then
            piani_in = ("3")
        End If
        ' A unit marked isolated must carry the identifier "999", and "999" may only belong to an
        ' isolated unit. Either mismatch highlights the position label and the unit box.
        If RBTisolato_sì.Checked = True And TXBid_unità.Text <> "999" Then
            LBLpos.BackColor = Color.Chartreuse
            TXBid_unità.BackColor = Color.Chartreuse
            messaggio_3 = vbLf & "- l'identificativo di un'unità strutturale isolata (campo 13) deve essere uguale a '999' (campo 7)"
        ElseIf RBTisolato_no.Checked = True And TXBid_unità.Text = "999" Then
            LBLpos.BackColor = Color.Chartreuse
            TXBid_unità.BackColor = Color.Chartreuse
            messaggio_3 = vbLf & "- l'identificativo '999' (campo 7) deve essere assegnato a un'unità strutturale isolata (campo 13)"
        Else
            messaggio_3 = ""
        End If

        ' Fronting is set from the length of the infrastructure box, and it is checked against the
        ' area and infrastructure boxes: a fronting unit needs at least one of them filled, and a
        ' non-fronting unit needs both empty. For example, a non-fronting unit with only the area
        ' filled matches the second branch, because any one non-empty box is enough.
        If RBTfronte_sì.Checked = True And TXBid_area.Text = "" And TXBid_infra_a.Text = "" Then
            LBLfro.BackColor = Color.Chartreuse
            TXBid_infra_a.BackColor = Color.Chartreuse
            TXBid_area.BackColor = Color.Chartreuse
            messaggio_4 = vbLf & "- nel caso di unità strutturale interfente (campo 15) bisogna riportare l'AE e/o l'AC sui cui l'US interferisce (campi 8 e 9)"
        ElseIf (RBTfronte_no.Checked = True And TXBid_area.Text <> "" And TXBid_infra_a.Text <> "") Or (RBTfronte_no.Checked = True And TXBid_area.Text <> "") Or (RBTfronte_no.Checked = True And TXBid_infra_a.Text <> "") Then
            LBLfro.BackColor = Color.Chartreuse
            TXBid_infra_a.BackColor = Color.Chartreuse
            TXBid_area.BackColor = Color.Chartreuse
            messaggio_4 = vbLf & "- nel caso di unità strutturale non interfente (campo 15) non bisogna compilare i campi 8 e 9"
        Else
            messaggio_4 = ""
        End If

        ' The check is skipped when the total is "0" or no underground floors are selected. For
        ' example, 3 total floors with option 4 (3 underground) gives 3 <= 3 and highlights both
        ' controls, while 4 total floors with 3 underground passes. The result reaches
        ' celle_gialle only through the two colors.
        If TXBn_piani.Text <> "0" And piani_in <> "0" Then
            If n_piani_in_2 <= piani_in Then
                TXBn_piani.BackColor = Color.Chartreuse
                LBLint.BackColor = Color.Chartreuse
                messaggio_5 = vbLf & "- il numero di piani interrati (campo 19) non può essere uguale o superiore al numero dei piani totali (campo 18)"
            Else
                messaggio_5 = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the isolation and fronting checks so that their messages are available here, takes
    ''' the floor result from the colors left by controllo_errori_1, and shows one list of problems.
    ''' Saving continues only when all three checks are clear.
    ''' </summary>
    Private Sub celle_gialle()
        Dim messaggio_6, messaggio_7, messaggio_8 As String

        If RBTisolato_sì.Checked = True And TXBid_unità.Text <> "999" Then
            LBLpos.BackColor = Color.Chartreuse
            TXBid_unità.BackColor = Color.Chartreuse
            messaggio_6 = vbLf & "- l'identificativo di un'unità strutturale isolata (campo 13) deve essere uguale a '999' (campo 7)"
        ElseIf RBTisolato_no.Checked = True And TXBid_unità.Text = "999" Then
            LBLpos.BackColor = Color.Chartreuse
            TXBid_unità.BackColor = Color.Chartreuse
            messaggio_6 = vbLf & "- l'identificativo '999' (campo 7) deve essere assegnato a un'unità strutturale isolata (campo 13)"
        Else
            messaggio_6 = ""
        End If

        If RBTfronte_sì.Checked = True And TXBid_area.Text = "" And TXBid_infra_a.Text = "" Then
            TXBid_area.BackColor = Color.Chartreuse
            TXBid_infra_a.BackColor = Color.Chartreuse
            LBLfro.BackColor = Color.Chartreuse
            messaggio_7 = vbLf & "- nel caso di unità strutturale interfente (campo 15) bisogna riportare l'AE e/o l'AC sui cui l'US interferisce (campi 8 e 9)"
        ElseIf (RBTfronte_no.Checked = True And TXBid_area.Text <> "" And TXBid_infra_a.Text <> "") Or (RBTfronte_no.Checked = True And TXBid_area.Text <> "") Or (RBTfronte_no.Checked = True And TXBid_infra_a.Text <> "") Then
            TXBid_area.BackColor = Color.Chartreuse
            TXBid_infra_a.BackColor = Color.Chartreuse
            LBLfro.BackColor = Color.Chartreuse
            messaggio_7 = vbLf & "- nel caso di unità strutturale non interfente (campo 15) non bisogna compilare i campi 8 e 9"
        Else
            messaggio_7 = ""
        End If

        ' Both the box and its label must be Chartreuse, as set by controllo_errori_1 on this
        ' click or an earlier one. Editing the floor count clears both colors.
        If TXBn_piani.BackColor = Color.Chartreuse And LBLint.BackColor = Color.Chartreuse Then
            messaggio_8 = vbLf & "- il numero di piani interrati (campo 19) non può essere uguale o superiore al numero dei piani totali (campo 18)"
        Else
            messaggio_8 = ""
        End If

        If messaggio_6 <> "" Or messaggio_7 <> "" Or messaggio_8 <> "" Then
            MessageBox.Show("Per poter salvare i dati, è necessario verificare i campi evidenziati:" + vbLf + messaggio_6 + messaggio_7 + messaggio_8, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            controllo_ID()
        End If

    End Sub

    Private Sub controllo_ID()
        ' An empty TXBid_us is treated as a new record, so the key is checked for duplicates
        ' before inserting. Otherwise the key is rebuilt into TXBid_us_m and compared with the
        ' stored ID to choose between the two update paths.
        If TXBid_us.Text = "" Then
            verifica_duplicati()
        Else
            codiceID_mod()
            confronto_ID()
        End If
    End Sub

    Private Sub verifica_duplicati()
        ' The Access database file is expected in the application's startup folder and is opened
        ' through the Jet 4.0 OLE DB provider.
        Dim connessione As String = "data source=" + Application.StartupPath + "\CLE_db.MDB;"
        Dim connessione_generale As String = "Provider=Microsoft.Jet.OLEDB.4.0;" + connessione + "Persist Security Info=False"
        ' A record's key is the province code, the municipality code, the full aggregate ID and
        ' the unit ID.
        sSQL1 = "SELECT cod_prov,cod_com,ID_aggr,ID_unit FROM scheda_US WHERE cod_prov= ? And cod_com = ? And ID_aggr = ? And ID_unit = ?"
        Dim conn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        conn = New OleDb.OleDbConnection(connessione_generale)
        cmd = New OleDb.OleDbCommand(sSQL1, conn)
        ' OLE DB binds the ? placeholders by position, not by the names given here, so these four
        ' calls must stay in the same order as the placeholders. The aggregate value joins the
        ' ten-character ID and its two-digit suffix, so "0000000042" and "05" give "000000004205".
        cmd.Parameters.AddWithValue("@cod_prov", TXBistat2.Text)
        cmd.Parameters.AddWithValue("@cod_com", TXBistat3.Text)
        cmd.Parameters.AddWithValue("@ID_aggr", TXBid_aggreg.Text + TXBid_aggreg_2.Text)
        cmd.Parameters.AddWithValue("@ID_unit", TXBid_unità.Text)
        ' If opening fails, the error is shown and the state check below skips the query, so
        ' nothing is saved.
        Try
            conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If conn.State = ConnectionState.Open Then
            Try
                dr = cmd.ExecuteReader()
                ' Any matching row blocks the insert. The OK/Cancel answer is not read, so either
                ' button just returns to the form. Only when no row matches is salva called.
                If dr.Read Then
                    MessageBox.Show("La scheda è già presente nel database", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Else
                    salva()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message())
            End Try
        End If
        ' Runs after both outcomes, a failed open or a finished query.
        conn.Close()
    End Sub

    Private Sub codiceID()
        ' Builds the composite ID from the province code, the municipality code, the ten-character
        ' aggregate ID, the two-digit suffix and the three-digit unit ID, in that order.
        TXBid_us.Text = TXBistat2.Text + TXBistat3.Text + TXBid_aggreg.Text + TXBid_aggreg_2.Text + TXBid_unità.Text
    End Sub

    Private Sub codiceID_mod()
        ' Uses the same composition as codiceID but writes it to TXBid_us_m, so it can be compared
        ' with the ID held in TXBid_us without overwriting it.
        TXBid_us_m.Text = TXBistat2.Text + TXBistat3.Text + TXBid_aggreg.Text + TXBid_aggreg_2.Text + TXBid_unità.Text
    End Sub

    Private Sub confronto_ID()
        ' An unchanged ID means the key fields match the stored ones, and the record is updated
        ' through modifica. A different ID means key fields were edited, so modifica_2 handles the
        ' update. Together the two branches cover every case.
        If TXBid_us.Text = TXBid_us_m.Text Then
            If (MessageBox.Show("Modificare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)) = DialogResult.OK Then
                ' riempivuoti runs before either update. If the update leaves salvata False, the
                ' method stops before printing and before enabling the print button.
                riempivuoti()
                modifica()
                If Not salvata Then Exit Sub
                invia_stampa()
                BTTstampa.Enabled = True
                ' A TXBcheck value of "ok" marks the form complete. Any other value gives the
                ' success message that asks the user to fill in the highlighted fields.
                If TXBcheck.Text = "ok" Then
                    MessageBox.Show("I dati modificati sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        ElseIf TXBid_us.Text <> TXBid_us_m.Text Then
            If (MessageBox.Show("Modificare i dati inseriti?", "", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)) = DialogResult.OK Then
                riempivuoti()
                modifica_2()
                If Not salvata Then Exit Sub
                invia_stampa()
                BTTstampa.Enabled = True
                If TXBcheck.Text = "ok" Then
                    MessageBox.Show("I dati modificati sono stati salvati correttamente." + vbLf + "La scheda risulta completa.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("I dati inseriti sono stati salvati correttamente." + vbLf + "La scheda risulta però incompleta: compilare i campi evidenziati.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        End If
    End Sub

End Class
