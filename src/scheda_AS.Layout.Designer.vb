Partial Public Class scheda_AS
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTPdata = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CMBregione = New System.Windows.Forms.ComboBox()
        Me.TXBistat1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CMBprovincia = New System.Windows.Forms.ComboBox()
        Me.TXBistat2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CMBcomune = New System.Windows.Forms.ComboBox()
        Me.TXBistat3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CMBlocalità = New System.Windows.Forms.ComboBox()
        Me.TXBistat4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBsezione = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXBid_aggreg = New System.Windows.Forms.TextBox()
        Me.TXBid_aggreg_2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXBid_area = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXBid_infra_a = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_b = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_c = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_d = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TXBunità_st = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXBedifici_st = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXBunità_GL = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXBmurat = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TXBca = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXBaltreUS = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXBaltezza = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TXBsuperf = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TXBpiani_min = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXBpiani_max = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXBlungh = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TXBn_interf = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RBTconnes_1_sì = New System.Windows.Forms.RadioButton()
        Me.RBTconnes_1_no = New System.Windows.Forms.RadioButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RBTconnes_2_sì = New System.Windows.Forms.RadioButton()
        Me.RBTconnes_2_no = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RBTregol_1_sì = New System.Windows.Forms.RadioButton()
        Me.RBTregol_1_no = New System.Windows.Forms.RadioButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RBTregol_2_sì = New System.Windows.Forms.RadioButton()
        Me.RBTregol_2_no = New System.Windows.Forms.RadioButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RBTregol_3_sì = New System.Windows.Forms.RadioButton()
        Me.RBTregol_3_no = New System.Windows.Forms.RadioButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RBTregol_4_sì = New System.Windows.Forms.RadioButton()
        Me.RBTregol_4_no = New System.Windows.Forms.RadioButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RBTregol_5_sì = New System.Windows.Forms.RadioButton()
        Me.RBTregol_5_no = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RBTvuln_1_sì = New System.Windows.Forms.RadioButton()
        Me.RBTvuln_1_no = New System.Windows.Forms.RadioButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RBTvuln_2_sì = New System.Windows.Forms.RadioButton()
        Me.RBTvuln_2_no = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RBTvuln_3_sì = New System.Windows.Forms.RadioButton()
        Me.RBTvuln_3_no = New System.Windows.Forms.RadioButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.RBTvuln_4_sì = New System.Windows.Forms.RadioButton()
        Me.RBTvuln_4_no = New System.Windows.Forms.RadioButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.RBTvuln_5_sì = New System.Windows.Forms.RadioButton()
        Me.RBTvuln_5_no = New System.Windows.Forms.RadioButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.RBTvuln_6_sì = New System.Windows.Forms.RadioButton()
        Me.RBTvuln_6_no = New System.Windows.Forms.RadioButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.RBTrinfor_1_sì = New System.Windows.Forms.RadioButton()
        Me.RBTrinfor_1_no = New System.Windows.Forms.RadioButton()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.RBTrinfor_2_sì = New System.Windows.Forms.RadioButton()
        Me.RBTrinfor_2_no = New System.Windows.Forms.RadioButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LBLmorf = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.RBTmorf_1 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_2 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_3 = New System.Windows.Forms.RadioButton()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CKBubi_1 = New System.Windows.Forms.CheckBox()
        Me.CKBubi_2 = New System.Windows.Forms.CheckBox()
        Me.LBLzon = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.RBTzona_1 = New System.Windows.Forms.RadioButton()
        Me.RBTzona_2 = New System.Windows.Forms.RadioButton()
        Me.RBTzona_3 = New System.Windows.Forms.RadioButton()
        Me.LBLtip = New System.Windows.Forms.Label()
        Me.CKBinst_1 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_2 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_3 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_4 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_5 = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CKBlocal_1 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_2 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_3 = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RBTr_1 = New System.Windows.Forms.RadioButton()
        Me.RBTr_2 = New System.Windows.Forms.RadioButton()
        Me.RBTr_3 = New System.Windows.Forms.RadioButton()
        Me.RBTr_4 = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.RBTalluvio_sì = New System.Windows.Forms.RadioButton()
        Me.RBTalluvio_no = New System.Windows.Forms.RadioButton()
        Me.BTTsalva = New System.Windows.Forms.Button()
        Me.BTTstampa = New System.Windows.Forms.Button()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.TXBid_as = New System.Windows.Forms.TextBox()
        Me.TXBid_as_m = New System.Windows.Forms.TextBox()
        Me.TXBcheck = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Text = "Sezione 1 - IDENTIFICATIVI"
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Data di compilazione"
        Me.Label2.Location = New System.Drawing.Point(12, 51)
        Me.Label2.Name = "Label2"
        '
        'DTPdata
        '
        Me.DTPdata.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTPdata.Location = New System.Drawing.Point(340, 48)
        Me.DTPdata.Name = "DTPdata"
        Me.DTPdata.Size = New System.Drawing.Size(120, 23)
        Me.DTPdata.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Regione (codice ISTAT)"
        Me.Label3.Location = New System.Drawing.Point(12, 79)
        Me.Label3.Name = "Label3"
        '
        'CMBregione
        '
        Me.CMBregione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBregione.FormattingEnabled = True
        Me.CMBregione.Location = New System.Drawing.Point(340, 76)
        Me.CMBregione.Name = "CMBregione"
        Me.CMBregione.Size = New System.Drawing.Size(220, 23)
        Me.CMBregione.TabIndex = 1
        '
        'TXBistat1
        '
        Me.TXBistat1.Location = New System.Drawing.Point(568, 76)
        Me.TXBistat1.Name = "TXBistat1"
        Me.TXBistat1.Size = New System.Drawing.Size(50, 23)
        Me.TXBistat1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Provincia (codice ISTAT)"
        Me.Label4.Location = New System.Drawing.Point(12, 107)
        Me.Label4.Name = "Label4"
        '
        'CMBprovincia
        '
        Me.CMBprovincia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBprovincia.FormattingEnabled = True
        Me.CMBprovincia.Location = New System.Drawing.Point(340, 104)
        Me.CMBprovincia.Name = "CMBprovincia"
        Me.CMBprovincia.Size = New System.Drawing.Size(220, 23)
        Me.CMBprovincia.TabIndex = 3
        '
        'TXBistat2
        '
        Me.TXBistat2.Location = New System.Drawing.Point(568, 104)
        Me.TXBistat2.Name = "TXBistat2"
        Me.TXBistat2.Size = New System.Drawing.Size(50, 23)
        Me.TXBistat2.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Comune (codice ISTAT)"
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Name = "Label5"
        '
        'CMBcomune
        '
        Me.CMBcomune.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBcomune.FormattingEnabled = True
        Me.CMBcomune.Location = New System.Drawing.Point(340, 132)
        Me.CMBcomune.Name = "CMBcomune"
        Me.CMBcomune.Size = New System.Drawing.Size(220, 23)
        Me.CMBcomune.TabIndex = 5
        '
        'TXBistat3
        '
        Me.TXBistat3.Location = New System.Drawing.Point(568, 132)
        Me.TXBistat3.Name = "TXBistat3"
        Me.TXBistat3.Size = New System.Drawing.Size(50, 23)
        Me.TXBistat3.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Località abitata (codice ISTAT)"
        Me.Label6.Location = New System.Drawing.Point(12, 163)
        Me.Label6.Name = "Label6"
        '
        'CMBlocalità
        '
        Me.CMBlocalità.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBlocalità.FormattingEnabled = True
        Me.CMBlocalità.Location = New System.Drawing.Point(340, 160)
        Me.CMBlocalità.Name = "CMBlocalità"
        Me.CMBlocalità.Size = New System.Drawing.Size(220, 23)
        Me.CMBlocalità.TabIndex = 7
        '
        'TXBistat4
        '
        Me.TXBistat4.Location = New System.Drawing.Point(568, 160)
        Me.TXBistat4.Name = "TXBistat4"
        Me.TXBistat4.Size = New System.Drawing.Size(70, 23)
        Me.TXBistat4.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Numero della sezione di censimento"
        Me.Label7.Location = New System.Drawing.Point(12, 191)
        Me.Label7.Name = "Label7"
        '
        'TXBsezione
        '
        Me.TXBsezione.Location = New System.Drawing.Point(340, 188)
        Me.TXBsezione.Name = "TXBsezione"
        Me.TXBsezione.Size = New System.Drawing.Size(80, 23)
        Me.TXBsezione.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Identificativo dell'aggregato strutturale"
        Me.Label8.Location = New System.Drawing.Point(12, 219)
        Me.Label8.Name = "Label8"
        '
        'TXBid_aggreg
        '
        Me.TXBid_aggreg.MaxLength = 10
        Me.TXBid_aggreg.Location = New System.Drawing.Point(340, 216)
        Me.TXBid_aggreg.Name = "TXBid_aggreg"
        Me.TXBid_aggreg.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_aggreg.TabIndex = 10
        '
        'TXBid_aggreg_2
        '
        Me.TXBid_aggreg_2.MaxLength = 2
        Me.TXBid_aggreg_2.Text = "00"
        Me.TXBid_aggreg_2.Location = New System.Drawing.Point(448, 216)
        Me.TXBid_aggreg_2.Name = "TXBid_aggreg_2"
        Me.TXBid_aggreg_2.Size = New System.Drawing.Size(30, 23)
        Me.TXBid_aggreg_2.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Identificativo dell'area di emergenza interferita"
        Me.Label9.Location = New System.Drawing.Point(12, 247)
        Me.Label9.Name = "Label9"
        '
        'TXBid_area
        '
        Me.TXBid_area.MaxLength = 10
        Me.TXBid_area.Location = New System.Drawing.Point(340, 244)
        Me.TXBid_area.Name = "TXBid_area"
        Me.TXBid_area.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_area.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Identificativi delle infrastrutture interferenti"
        Me.Label10.Location = New System.Drawing.Point(12, 275)
        Me.Label10.Name = "Label10"
        '
        'TXBid_infra_a
        '
        Me.TXBid_infra_a.MaxLength = 10
        Me.TXBid_infra_a.Location = New System.Drawing.Point(340, 272)
        Me.TXBid_infra_a.Name = "TXBid_infra_a"
        Me.TXBid_infra_a.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_a.TabIndex = 13
        '
        'TXBid_infra_b
        '
        Me.TXBid_infra_b.Enabled = False
        Me.TXBid_infra_b.MaxLength = 10
        Me.TXBid_infra_b.Location = New System.Drawing.Point(448, 272)
        Me.TXBid_infra_b.Name = "TXBid_infra_b"
        Me.TXBid_infra_b.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_b.TabIndex = 14
        '
        'TXBid_infra_c
        '
        Me.TXBid_infra_c.Enabled = False
        Me.TXBid_infra_c.MaxLength = 10
        Me.TXBid_infra_c.Location = New System.Drawing.Point(556, 272)
        Me.TXBid_infra_c.Name = "TXBid_infra_c"
        Me.TXBid_infra_c.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_c.TabIndex = 15
        '
        'TXBid_infra_d
        '
        Me.TXBid_infra_d.Enabled = False
        Me.TXBid_infra_d.MaxLength = 10
        Me.TXBid_infra_d.Location = New System.Drawing.Point(664, 272)
        Me.TXBid_infra_d.Name = "TXBid_infra_d"
        Me.TXBid_infra_d.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_d.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Text = "Sezione 2 - DATI DELL'AGGREGATO"
        Me.Label11.Location = New System.Drawing.Point(12, 311)
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Numero di unità strutturali dell'aggregato"
        Me.Label12.Location = New System.Drawing.Point(12, 339)
        Me.Label12.Name = "Label12"
        '
        'TXBunità_st
        '
        Me.TXBunità_st.Text = "0"
        Me.TXBunità_st.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBunità_st.Location = New System.Drawing.Point(340, 336)
        Me.TXBunità_st.Name = "TXBunità_st"
        Me.TXBunità_st.Size = New System.Drawing.Size(60, 23)
        Me.TXBunità_st.TabIndex = 17
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Text = "Numero di edifici strategici nell'aggregato"
        Me.Label13.Location = New System.Drawing.Point(12, 367)
        Me.Label13.Name = "Label13"
        '
        'TXBedifici_st
        '
        Me.TXBedifici_st.Text = "0"
        Me.TXBedifici_st.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBedifici_st.Location = New System.Drawing.Point(340, 364)
        Me.TXBedifici_st.Name = "TXBedifici_st"
        Me.TXBedifici_st.Size = New System.Drawing.Size(60, 23)
        Me.TXBedifici_st.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Numero di unità strutturali a grandi luci"
        Me.Label14.Location = New System.Drawing.Point(12, 395)
        Me.Label14.Name = "Label14"
        '
        'TXBunità_GL
        '
        Me.TXBunità_GL.Text = "0"
        Me.TXBunità_GL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBunità_GL.Location = New System.Drawing.Point(340, 392)
        Me.TXBunità_GL.Name = "TXBunità_GL"
        Me.TXBunità_GL.Size = New System.Drawing.Size(60, 23)
        Me.TXBunità_GL.TabIndex = 19
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Text = "Unità strutturali in muratura"
        Me.Label15.Location = New System.Drawing.Point(12, 423)
        Me.Label15.Name = "Label15"
        '
        'TXBmurat
        '
        Me.TXBmurat.Text = "0"
        Me.TXBmurat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBmurat.Location = New System.Drawing.Point(340, 420)
        Me.TXBmurat.Name = "TXBmurat"
        Me.TXBmurat.Size = New System.Drawing.Size(60, 23)
        Me.TXBmurat.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Text = "Unità strutturali in cemento armato"
        Me.Label16.Location = New System.Drawing.Point(12, 451)
        Me.Label16.Name = "Label16"
        '
        'TXBca
        '
        Me.TXBca.Text = "0"
        Me.TXBca.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBca.Location = New System.Drawing.Point(340, 448)
        Me.TXBca.Name = "TXBca"
        Me.TXBca.Size = New System.Drawing.Size(60, 23)
        Me.TXBca.TabIndex = 21
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Text = "Altre unità strutturali"
        Me.Label17.Location = New System.Drawing.Point(12, 479)
        Me.Label17.Name = "Label17"
        '
        'TXBaltreUS
        '
        Me.TXBaltreUS.Text = "0"
        Me.TXBaltreUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBaltreUS.Location = New System.Drawing.Point(340, 476)
        Me.TXBaltreUS.Name = "TXBaltreUS"
        Me.TXBaltreUS.Size = New System.Drawing.Size(60, 23)
        Me.TXBaltreUS.TabIndex = 22
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Text = "Altezza massima (m)"
        Me.Label18.Location = New System.Drawing.Point(12, 507)
        Me.Label18.Name = "Label18"
        '
        'TXBaltezza
        '
        Me.TXBaltezza.Text = "0"
        Me.TXBaltezza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBaltezza.Location = New System.Drawing.Point(340, 504)
        Me.TXBaltezza.Name = "TXBaltezza"
        Me.TXBaltezza.Size = New System.Drawing.Size(60, 23)
        Me.TXBaltezza.TabIndex = 23
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Text = "Superficie coperta (m²)"
        Me.Label19.Location = New System.Drawing.Point(12, 535)
        Me.Label19.Name = "Label19"
        '
        'TXBsuperf
        '
        Me.TXBsuperf.Text = "0"
        Me.TXBsuperf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBsuperf.Location = New System.Drawing.Point(340, 532)
        Me.TXBsuperf.Name = "TXBsuperf"
        Me.TXBsuperf.Size = New System.Drawing.Size(60, 23)
        Me.TXBsuperf.TabIndex = 24
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Text = "Numero minimo di piani"
        Me.Label20.Location = New System.Drawing.Point(12, 563)
        Me.Label20.Name = "Label20"
        '
        'TXBpiani_min
        '
        Me.TXBpiani_min.Text = "0"
        Me.TXBpiani_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBpiani_min.Location = New System.Drawing.Point(340, 560)
        Me.TXBpiani_min.Name = "TXBpiani_min"
        Me.TXBpiani_min.Size = New System.Drawing.Size(60, 23)
        Me.TXBpiani_min.TabIndex = 25
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Text = "Numero massimo di piani"
        Me.Label21.Location = New System.Drawing.Point(12, 591)
        Me.Label21.Name = "Label21"
        '
        'TXBpiani_max
        '
        Me.TXBpiani_max.Text = "0"
        Me.TXBpiani_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBpiani_max.Location = New System.Drawing.Point(340, 588)
        Me.TXBpiani_max.Name = "TXBpiani_max"
        Me.TXBpiani_max.Size = New System.Drawing.Size(60, 23)
        Me.TXBpiani_max.TabIndex = 26
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Text = "Lunghezza del fronte interferente (m)"
        Me.Label22.Location = New System.Drawing.Point(12, 619)
        Me.Label22.Name = "Label22"
        '
        'TXBlungh
        '
        Me.TXBlungh.Text = "0"
        Me.TXBlungh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXBlungh.Location = New System.Drawing.Point(340, 616)
        Me.TXBlungh.Name = "TXBlungh"
        Me.TXBlungh.Size = New System.Drawing.Size(60, 23)
        Me.TXBlungh.TabIndex = 27
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Text = "Unità strutturali interferenti"
        Me.Label23.Location = New System.Drawing.Point(12, 647)
        Me.Label23.Name = "Label23"
        '
        'TXBn_interf
        '
        Me.TXBn_interf.Location = New System.Drawing.Point(340, 644)
        Me.TXBn_interf.Name = "TXBn_interf"
        Me.TXBn_interf.Size = New System.Drawing.Size(60, 23)
        Me.TXBn_interf.TabIndex = 28
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Text = "Sezione 3 - CARATTERISTICHE DELL'AGGREGATO"
        Me.Label24.Location = New System.Drawing.Point(12, 683)
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Text = "Connessioni tra le unità: volte"
        Me.Label25.Location = New System.Drawing.Point(12, 711)
        Me.Label25.Name = "Label25"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(340, 708)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(126, 26)
        Me.Panel1.TabIndex = 29
        Me.Panel1.Controls.Add(Me.RBTconnes_1_sì)
        Me.Panel1.Controls.Add(Me.RBTconnes_1_no)
        '
        'RBTconnes_1_sì
        '
        Me.RBTconnes_1_sì.Text = "Sì"
        Me.RBTconnes_1_sì.UseVisualStyleBackColor = True
        Me.RBTconnes_1_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTconnes_1_sì.Name = "RBTconnes_1_sì"
        Me.RBTconnes_1_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTconnes_1_sì.TabIndex = 30
        '
        'RBTconnes_1_no
        '
        Me.RBTconnes_1_no.Text = "No"
        Me.RBTconnes_1_no.UseVisualStyleBackColor = True
        Me.RBTconnes_1_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTconnes_1_no.Name = "RBTconnes_1_no"
        Me.RBTconnes_1_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTconnes_1_no.TabIndex = 31
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Text = "Connessioni tra le unità: rifusioni"
        Me.Label26.Location = New System.Drawing.Point(12, 739)
        Me.Label26.Name = "Label26"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(340, 736)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(126, 26)
        Me.Panel2.TabIndex = 32
        Me.Panel2.Controls.Add(Me.RBTconnes_2_sì)
        Me.Panel2.Controls.Add(Me.RBTconnes_2_no)
        '
        'RBTconnes_2_sì
        '
        Me.RBTconnes_2_sì.Text = "Sì"
        Me.RBTconnes_2_sì.UseVisualStyleBackColor = True
        Me.RBTconnes_2_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTconnes_2_sì.Name = "RBTconnes_2_sì"
        Me.RBTconnes_2_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTconnes_2_sì.TabIndex = 33
        '
        'RBTconnes_2_no
        '
        Me.RBTconnes_2_no.Text = "No"
        Me.RBTconnes_2_no.UseVisualStyleBackColor = True
        Me.RBTconnes_2_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTconnes_2_no.Name = "RBTconnes_2_no"
        Me.RBTconnes_2_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTconnes_2_no.TabIndex = 34
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Text = "Regolarità, voce 1"
        Me.Label27.Location = New System.Drawing.Point(12, 767)
        Me.Label27.Name = "Label27"
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(340, 764)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(126, 26)
        Me.Panel3.TabIndex = 35
        Me.Panel3.Controls.Add(Me.RBTregol_1_sì)
        Me.Panel3.Controls.Add(Me.RBTregol_1_no)
        '
        'RBTregol_1_sì
        '
        Me.RBTregol_1_sì.Text = "Sì"
        Me.RBTregol_1_sì.UseVisualStyleBackColor = True
        Me.RBTregol_1_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTregol_1_sì.Name = "RBTregol_1_sì"
        Me.RBTregol_1_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_1_sì.TabIndex = 36
        '
        'RBTregol_1_no
        '
        Me.RBTregol_1_no.Text = "No"
        Me.RBTregol_1_no.UseVisualStyleBackColor = True
        Me.RBTregol_1_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTregol_1_no.Name = "RBTregol_1_no"
        Me.RBTregol_1_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_1_no.TabIndex = 37
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Text = "Regolarità, voce 2"
        Me.Label28.Location = New System.Drawing.Point(12, 795)
        Me.Label28.Name = "Label28"
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(340, 792)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(126, 26)
        Me.Panel4.TabIndex = 38
        Me.Panel4.Controls.Add(Me.RBTregol_2_sì)
        Me.Panel4.Controls.Add(Me.RBTregol_2_no)
        '
        'RBTregol_2_sì
        '
        Me.RBTregol_2_sì.Text = "Sì"
        Me.RBTregol_2_sì.UseVisualStyleBackColor = True
        Me.RBTregol_2_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTregol_2_sì.Name = "RBTregol_2_sì"
        Me.RBTregol_2_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_2_sì.TabIndex = 39
        '
        'RBTregol_2_no
        '
        Me.RBTregol_2_no.Text = "No"
        Me.RBTregol_2_no.UseVisualStyleBackColor = True
        Me.RBTregol_2_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTregol_2_no.Name = "RBTregol_2_no"
        Me.RBTregol_2_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_2_no.TabIndex = 40
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Text = "Regolarità, voce 3"
        Me.Label29.Location = New System.Drawing.Point(12, 823)
        Me.Label29.Name = "Label29"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(340, 820)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(126, 26)
        Me.Panel6.TabIndex = 41
        Me.Panel6.Controls.Add(Me.RBTregol_3_sì)
        Me.Panel6.Controls.Add(Me.RBTregol_3_no)
        '
        'RBTregol_3_sì
        '
        Me.RBTregol_3_sì.Text = "Sì"
        Me.RBTregol_3_sì.UseVisualStyleBackColor = True
        Me.RBTregol_3_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTregol_3_sì.Name = "RBTregol_3_sì"
        Me.RBTregol_3_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_3_sì.TabIndex = 42
        '
        'RBTregol_3_no
        '
        Me.RBTregol_3_no.Text = "No"
        Me.RBTregol_3_no.UseVisualStyleBackColor = True
        Me.RBTregol_3_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTregol_3_no.Name = "RBTregol_3_no"
        Me.RBTregol_3_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_3_no.TabIndex = 43
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Text = "Regolarità, voce 4"
        Me.Label30.Location = New System.Drawing.Point(12, 851)
        Me.Label30.Name = "Label30"
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(340, 848)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(126, 26)
        Me.Panel7.TabIndex = 44
        Me.Panel7.Controls.Add(Me.RBTregol_4_sì)
        Me.Panel7.Controls.Add(Me.RBTregol_4_no)
        '
        'RBTregol_4_sì
        '
        Me.RBTregol_4_sì.Text = "Sì"
        Me.RBTregol_4_sì.UseVisualStyleBackColor = True
        Me.RBTregol_4_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTregol_4_sì.Name = "RBTregol_4_sì"
        Me.RBTregol_4_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_4_sì.TabIndex = 45
        '
        'RBTregol_4_no
        '
        Me.RBTregol_4_no.Text = "No"
        Me.RBTregol_4_no.UseVisualStyleBackColor = True
        Me.RBTregol_4_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTregol_4_no.Name = "RBTregol_4_no"
        Me.RBTregol_4_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_4_no.TabIndex = 46
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Text = "Regolarità, voce 5"
        Me.Label31.Location = New System.Drawing.Point(12, 879)
        Me.Label31.Name = "Label31"
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(340, 876)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(126, 26)
        Me.Panel8.TabIndex = 47
        Me.Panel8.Controls.Add(Me.RBTregol_5_sì)
        Me.Panel8.Controls.Add(Me.RBTregol_5_no)
        '
        'RBTregol_5_sì
        '
        Me.RBTregol_5_sì.Text = "Sì"
        Me.RBTregol_5_sì.UseVisualStyleBackColor = True
        Me.RBTregol_5_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTregol_5_sì.Name = "RBTregol_5_sì"
        Me.RBTregol_5_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_5_sì.TabIndex = 48
        '
        'RBTregol_5_no
        '
        Me.RBTregol_5_no.Text = "No"
        Me.RBTregol_5_no.UseVisualStyleBackColor = True
        Me.RBTregol_5_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTregol_5_no.Name = "RBTregol_5_no"
        Me.RBTregol_5_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTregol_5_no.TabIndex = 49
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Text = "Vulnerabilità, voce 1"
        Me.Label32.Location = New System.Drawing.Point(12, 907)
        Me.Label32.Name = "Label32"
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(340, 904)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(126, 26)
        Me.Panel9.TabIndex = 50
        Me.Panel9.Controls.Add(Me.RBTvuln_1_sì)
        Me.Panel9.Controls.Add(Me.RBTvuln_1_no)
        '
        'RBTvuln_1_sì
        '
        Me.RBTvuln_1_sì.Text = "Sì"
        Me.RBTvuln_1_sì.UseVisualStyleBackColor = True
        Me.RBTvuln_1_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTvuln_1_sì.Name = "RBTvuln_1_sì"
        Me.RBTvuln_1_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_1_sì.TabIndex = 51
        '
        'RBTvuln_1_no
        '
        Me.RBTvuln_1_no.Text = "No"
        Me.RBTvuln_1_no.UseVisualStyleBackColor = True
        Me.RBTvuln_1_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTvuln_1_no.Name = "RBTvuln_1_no"
        Me.RBTvuln_1_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_1_no.TabIndex = 52
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Text = "Vulnerabilità, voce 2"
        Me.Label33.Location = New System.Drawing.Point(12, 935)
        Me.Label33.Name = "Label33"
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(340, 932)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(126, 26)
        Me.Panel10.TabIndex = 53
        Me.Panel10.Controls.Add(Me.RBTvuln_2_sì)
        Me.Panel10.Controls.Add(Me.RBTvuln_2_no)
        '
        'RBTvuln_2_sì
        '
        Me.RBTvuln_2_sì.Text = "Sì"
        Me.RBTvuln_2_sì.UseVisualStyleBackColor = True
        Me.RBTvuln_2_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTvuln_2_sì.Name = "RBTvuln_2_sì"
        Me.RBTvuln_2_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_2_sì.TabIndex = 54
        '
        'RBTvuln_2_no
        '
        Me.RBTvuln_2_no.Text = "No"
        Me.RBTvuln_2_no.UseVisualStyleBackColor = True
        Me.RBTvuln_2_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTvuln_2_no.Name = "RBTvuln_2_no"
        Me.RBTvuln_2_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_2_no.TabIndex = 55
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Text = "Vulnerabilità, voce 3"
        Me.Label34.Location = New System.Drawing.Point(12, 963)
        Me.Label34.Name = "Label34"
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(340, 960)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(126, 26)
        Me.Panel11.TabIndex = 56
        Me.Panel11.Controls.Add(Me.RBTvuln_3_sì)
        Me.Panel11.Controls.Add(Me.RBTvuln_3_no)
        '
        'RBTvuln_3_sì
        '
        Me.RBTvuln_3_sì.Text = "Sì"
        Me.RBTvuln_3_sì.UseVisualStyleBackColor = True
        Me.RBTvuln_3_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTvuln_3_sì.Name = "RBTvuln_3_sì"
        Me.RBTvuln_3_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_3_sì.TabIndex = 57
        '
        'RBTvuln_3_no
        '
        Me.RBTvuln_3_no.Text = "No"
        Me.RBTvuln_3_no.UseVisualStyleBackColor = True
        Me.RBTvuln_3_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTvuln_3_no.Name = "RBTvuln_3_no"
        Me.RBTvuln_3_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_3_no.TabIndex = 58
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Text = "Vulnerabilità, voce 4"
        Me.Label35.Location = New System.Drawing.Point(12, 991)
        Me.Label35.Name = "Label35"
        '
        'Panel12
        '
        Me.Panel12.Location = New System.Drawing.Point(340, 988)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(126, 26)
        Me.Panel12.TabIndex = 59
        Me.Panel12.Controls.Add(Me.RBTvuln_4_sì)
        Me.Panel12.Controls.Add(Me.RBTvuln_4_no)
        '
        'RBTvuln_4_sì
        '
        Me.RBTvuln_4_sì.Text = "Sì"
        Me.RBTvuln_4_sì.UseVisualStyleBackColor = True
        Me.RBTvuln_4_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTvuln_4_sì.Name = "RBTvuln_4_sì"
        Me.RBTvuln_4_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_4_sì.TabIndex = 60
        '
        'RBTvuln_4_no
        '
        Me.RBTvuln_4_no.Text = "No"
        Me.RBTvuln_4_no.UseVisualStyleBackColor = True
        Me.RBTvuln_4_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTvuln_4_no.Name = "RBTvuln_4_no"
        Me.RBTvuln_4_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_4_no.TabIndex = 61
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Text = "Vulnerabilità, voce 5"
        Me.Label36.Location = New System.Drawing.Point(12, 1019)
        Me.Label36.Name = "Label36"
        '
        'Panel13
        '
        Me.Panel13.Location = New System.Drawing.Point(340, 1016)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(126, 26)
        Me.Panel13.TabIndex = 62
        Me.Panel13.Controls.Add(Me.RBTvuln_5_sì)
        Me.Panel13.Controls.Add(Me.RBTvuln_5_no)
        '
        'RBTvuln_5_sì
        '
        Me.RBTvuln_5_sì.Text = "Sì"
        Me.RBTvuln_5_sì.UseVisualStyleBackColor = True
        Me.RBTvuln_5_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTvuln_5_sì.Name = "RBTvuln_5_sì"
        Me.RBTvuln_5_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_5_sì.TabIndex = 63
        '
        'RBTvuln_5_no
        '
        Me.RBTvuln_5_no.Text = "No"
        Me.RBTvuln_5_no.UseVisualStyleBackColor = True
        Me.RBTvuln_5_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTvuln_5_no.Name = "RBTvuln_5_no"
        Me.RBTvuln_5_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_5_no.TabIndex = 64
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Text = "Vulnerabilità, voce 6"
        Me.Label37.Location = New System.Drawing.Point(12, 1047)
        Me.Label37.Name = "Label37"
        '
        'Panel14
        '
        Me.Panel14.Location = New System.Drawing.Point(340, 1044)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(126, 26)
        Me.Panel14.TabIndex = 65
        Me.Panel14.Controls.Add(Me.RBTvuln_6_sì)
        Me.Panel14.Controls.Add(Me.RBTvuln_6_no)
        '
        'RBTvuln_6_sì
        '
        Me.RBTvuln_6_sì.Text = "Sì"
        Me.RBTvuln_6_sì.UseVisualStyleBackColor = True
        Me.RBTvuln_6_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTvuln_6_sì.Name = "RBTvuln_6_sì"
        Me.RBTvuln_6_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_6_sì.TabIndex = 66
        '
        'RBTvuln_6_no
        '
        Me.RBTvuln_6_no.Text = "No"
        Me.RBTvuln_6_no.UseVisualStyleBackColor = True
        Me.RBTvuln_6_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTvuln_6_no.Name = "RBTvuln_6_no"
        Me.RBTvuln_6_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTvuln_6_no.TabIndex = 67
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Text = "Interventi di rinforzo, voce 1"
        Me.Label38.Location = New System.Drawing.Point(12, 1075)
        Me.Label38.Name = "Label38"
        '
        'Panel15
        '
        Me.Panel15.Location = New System.Drawing.Point(340, 1072)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(126, 26)
        Me.Panel15.TabIndex = 68
        Me.Panel15.Controls.Add(Me.RBTrinfor_1_sì)
        Me.Panel15.Controls.Add(Me.RBTrinfor_1_no)
        '
        'RBTrinfor_1_sì
        '
        Me.RBTrinfor_1_sì.Text = "Sì"
        Me.RBTrinfor_1_sì.UseVisualStyleBackColor = True
        Me.RBTrinfor_1_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTrinfor_1_sì.Name = "RBTrinfor_1_sì"
        Me.RBTrinfor_1_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTrinfor_1_sì.TabIndex = 69
        '
        'RBTrinfor_1_no
        '
        Me.RBTrinfor_1_no.Text = "No"
        Me.RBTrinfor_1_no.UseVisualStyleBackColor = True
        Me.RBTrinfor_1_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTrinfor_1_no.Name = "RBTrinfor_1_no"
        Me.RBTrinfor_1_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTrinfor_1_no.TabIndex = 70
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Text = "Interventi di rinforzo, voce 2"
        Me.Label39.Location = New System.Drawing.Point(12, 1103)
        Me.Label39.Name = "Label39"
        '
        'Panel16
        '
        Me.Panel16.Location = New System.Drawing.Point(340, 1100)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(126, 26)
        Me.Panel16.TabIndex = 71
        Me.Panel16.Controls.Add(Me.RBTrinfor_2_sì)
        Me.Panel16.Controls.Add(Me.RBTrinfor_2_no)
        '
        'RBTrinfor_2_sì
        '
        Me.RBTrinfor_2_sì.Text = "Sì"
        Me.RBTrinfor_2_sì.UseVisualStyleBackColor = True
        Me.RBTrinfor_2_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTrinfor_2_sì.Name = "RBTrinfor_2_sì"
        Me.RBTrinfor_2_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTrinfor_2_sì.TabIndex = 72
        '
        'RBTrinfor_2_no
        '
        Me.RBTrinfor_2_no.Text = "No"
        Me.RBTrinfor_2_no.UseVisualStyleBackColor = True
        Me.RBTrinfor_2_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTrinfor_2_no.Name = "RBTrinfor_2_no"
        Me.RBTrinfor_2_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTrinfor_2_no.TabIndex = 73
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Text = "Sezione 4 - GEOLOGIA E MICROZONAZIONE SISMICA"
        Me.Label40.Location = New System.Drawing.Point(12, 1139)
        Me.Label40.Name = "Label40"
        '
        'LBLmorf
        '
        Me.LBLmorf.AutoSize = True
        Me.LBLmorf.Text = "Morfologia del sito"
        Me.LBLmorf.Location = New System.Drawing.Point(12, 1167)
        Me.LBLmorf.Name = "LBLmorf"
        '
        'Panel17
        '
        Me.Panel17.Location = New System.Drawing.Point(340, 1164)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(516, 26)
        Me.Panel17.TabIndex = 74
        Me.Panel17.Controls.Add(Me.RBTmorf_1)
        Me.Panel17.Controls.Add(Me.RBTmorf_2)
        Me.Panel17.Controls.Add(Me.RBTmorf_3)
        '
        'RBTmorf_1
        '
        Me.RBTmorf_1.Text = "Pianeggiante"
        Me.RBTmorf_1.UseVisualStyleBackColor = True
        Me.RBTmorf_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTmorf_1.Name = "RBTmorf_1"
        Me.RBTmorf_1.Size = New System.Drawing.Size(116, 22)
        Me.RBTmorf_1.TabIndex = 75
        '
        'RBTmorf_2
        '
        Me.RBTmorf_2.Text = "Su leggero pendio (15°÷30°)"
        Me.RBTmorf_2.UseVisualStyleBackColor = True
        Me.RBTmorf_2.Location = New System.Drawing.Point(123, 1)
        Me.RBTmorf_2.Name = "RBTmorf_2"
        Me.RBTmorf_2.Size = New System.Drawing.Size(206, 22)
        Me.RBTmorf_2.TabIndex = 76
        '
        'RBTmorf_3
        '
        Me.RBTmorf_3.Text = "Su forte pendio (>30°)"
        Me.RBTmorf_3.UseVisualStyleBackColor = True
        Me.RBTmorf_3.Location = New System.Drawing.Point(333, 1)
        Me.RBTmorf_3.Name = "RBTmorf_3"
        Me.RBTmorf_3.Size = New System.Drawing.Size(176, 22)
        Me.RBTmorf_3.TabIndex = 77
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Text = "Ubicazione"
        Me.Label41.Location = New System.Drawing.Point(12, 1195)
        Me.Label41.Name = "Label41"
        '
        'CKBubi_1
        '
        Me.CKBubi_1.Text = "Sotto versante incombente o forte pendio"
        Me.CKBubi_1.UseVisualStyleBackColor = True
        Me.CKBubi_1.Location = New System.Drawing.Point(340, 1192)
        Me.CKBubi_1.Name = "CKBubi_1"
        Me.CKBubi_1.Size = New System.Drawing.Size(300, 23)
        Me.CKBubi_1.TabIndex = 78
        '
        'CKBubi_2
        '
        Me.CKBubi_2.Text = "Sopra versante incombente o cresta"
        Me.CKBubi_2.UseVisualStyleBackColor = True
        Me.CKBubi_2.Location = New System.Drawing.Point(648, 1192)
        Me.CKBubi_2.Name = "CKBubi_2"
        Me.CKBubi_2.Size = New System.Drawing.Size(270, 23)
        Me.CKBubi_2.TabIndex = 79
        '
        'LBLzon
        '
        Me.LBLzon.AutoSize = True
        Me.LBLzon.Text = "Zona MS (condizione peggiore)"
        Me.LBLzon.Location = New System.Drawing.Point(12, 1223)
        Me.LBLzon.Name = "LBLzon"
        '
        'Panel18
        '
        Me.Panel18.Location = New System.Drawing.Point(340, 1220)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(396, 26)
        Me.Panel18.TabIndex = 80
        Me.Panel18.Controls.Add(Me.RBTzona_1)
        Me.Panel18.Controls.Add(Me.RBTzona_2)
        Me.Panel18.Controls.Add(Me.RBTzona_3)
        '
        'RBTzona_1
        '
        Me.RBTzona_1.Text = "Stabile"
        Me.RBTzona_1.UseVisualStyleBackColor = True
        Me.RBTzona_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTzona_1.Name = "RBTzona_1"
        Me.RBTzona_1.Size = New System.Drawing.Size(86, 22)
        Me.RBTzona_1.TabIndex = 81
        '
        'RBTzona_2
        '
        Me.RBTzona_2.Text = "Stabile con amplificazioni"
        Me.RBTzona_2.UseVisualStyleBackColor = True
        Me.RBTzona_2.Location = New System.Drawing.Point(93, 1)
        Me.RBTzona_2.Name = "RBTzona_2"
        Me.RBTzona_2.Size = New System.Drawing.Size(196, 22)
        Me.RBTzona_2.TabIndex = 82
        '
        'RBTzona_3
        '
        Me.RBTzona_3.Text = "Instabile"
        Me.RBTzona_3.UseVisualStyleBackColor = True
        Me.RBTzona_3.Location = New System.Drawing.Point(293, 1)
        Me.RBTzona_3.Name = "RBTzona_3"
        Me.RBTzona_3.Size = New System.Drawing.Size(96, 22)
        Me.RBTzona_3.TabIndex = 83
        '
        'LBLtip
        '
        Me.LBLtip.AutoSize = True
        Me.LBLtip.Text = "Tipo instabilità"
        Me.LBLtip.Location = New System.Drawing.Point(12, 1251)
        Me.LBLtip.Name = "LBLtip"
        '
        'CKBinst_1
        '
        Me.CKBinst_1.Text = "Frana"
        Me.CKBinst_1.Enabled = False
        Me.CKBinst_1.UseVisualStyleBackColor = True
        Me.CKBinst_1.Location = New System.Drawing.Point(340, 1248)
        Me.CKBinst_1.Name = "CKBinst_1"
        Me.CKBinst_1.Size = New System.Drawing.Size(80, 23)
        Me.CKBinst_1.TabIndex = 84
        '
        'CKBinst_2
        '
        Me.CKBinst_2.Text = "Liquefazione"
        Me.CKBinst_2.Enabled = False
        Me.CKBinst_2.UseVisualStyleBackColor = True
        Me.CKBinst_2.Location = New System.Drawing.Point(428, 1248)
        Me.CKBinst_2.Name = "CKBinst_2"
        Me.CKBinst_2.Size = New System.Drawing.Size(110, 23)
        Me.CKBinst_2.TabIndex = 85
        '
        'CKBinst_3
        '
        Me.CKBinst_3.Text = "Faglia attiva e capace"
        Me.CKBinst_3.Enabled = False
        Me.CKBinst_3.UseVisualStyleBackColor = True
        Me.CKBinst_3.Location = New System.Drawing.Point(546, 1248)
        Me.CKBinst_3.Name = "CKBinst_3"
        Me.CKBinst_3.Size = New System.Drawing.Size(170, 23)
        Me.CKBinst_3.TabIndex = 86
        '
        'CKBinst_4
        '
        Me.CKBinst_4.Text = "Cedimenti differenziali"
        Me.CKBinst_4.Enabled = False
        Me.CKBinst_4.UseVisualStyleBackColor = True
        Me.CKBinst_4.Location = New System.Drawing.Point(724, 1248)
        Me.CKBinst_4.Name = "CKBinst_4"
        Me.CKBinst_4.Size = New System.Drawing.Size(180, 23)
        Me.CKBinst_4.TabIndex = 87
        '
        'CKBinst_5
        '
        Me.CKBinst_5.Text = "Cavità sotterranee"
        Me.CKBinst_5.Enabled = False
        Me.CKBinst_5.UseVisualStyleBackColor = True
        Me.CKBinst_5.Location = New System.Drawing.Point(340, 1272)
        Me.CKBinst_5.Name = "CKBinst_5"
        Me.CKBinst_5.Size = New System.Drawing.Size(170, 23)
        Me.CKBinst_5.TabIndex = 88
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Text = "Localizzazione frana"
        Me.Label42.Location = New System.Drawing.Point(12, 1303)
        Me.Label42.Name = "Label42"
        '
        'CKBlocal_1
        '
        Me.CKBlocal_1.Text = "Interferente con l'aggregato"
        Me.CKBlocal_1.UseVisualStyleBackColor = True
        Me.CKBlocal_1.Location = New System.Drawing.Point(340, 1300)
        Me.CKBlocal_1.Name = "CKBlocal_1"
        Me.CKBlocal_1.Size = New System.Drawing.Size(230, 23)
        Me.CKBlocal_1.TabIndex = 89
        '
        'CKBlocal_2
        '
        Me.CKBlocal_2.Text = "A monte"
        Me.CKBlocal_2.UseVisualStyleBackColor = True
        Me.CKBlocal_2.Location = New System.Drawing.Point(578, 1300)
        Me.CKBlocal_2.Name = "CKBlocal_2"
        Me.CKBlocal_2.Size = New System.Drawing.Size(90, 23)
        Me.CKBlocal_2.TabIndex = 90
        '
        'CKBlocal_3
        '
        Me.CKBlocal_3.Text = "A valle"
        Me.CKBlocal_3.UseVisualStyleBackColor = True
        Me.CKBlocal_3.Location = New System.Drawing.Point(676, 1300)
        Me.CKBlocal_3.Name = "CKBlocal_3"
        Me.CKBlocal_3.Size = New System.Drawing.Size(90, 23)
        Me.CKBlocal_3.TabIndex = 91
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Text = "Rischio PAI"
        Me.Label43.Location = New System.Drawing.Point(12, 1331)
        Me.Label43.Name = "Label43"
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(340, 1328)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(246, 26)
        Me.Panel5.TabIndex = 92
        Me.Panel5.Controls.Add(Me.RBTr_1)
        Me.Panel5.Controls.Add(Me.RBTr_2)
        Me.Panel5.Controls.Add(Me.RBTr_3)
        Me.Panel5.Controls.Add(Me.RBTr_4)
        '
        'RBTr_1
        '
        Me.RBTr_1.Text = "R1"
        Me.RBTr_1.UseVisualStyleBackColor = True
        Me.RBTr_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTr_1.Name = "RBTr_1"
        Me.RBTr_1.Size = New System.Drawing.Size(56, 22)
        Me.RBTr_1.TabIndex = 93
        '
        'RBTr_2
        '
        Me.RBTr_2.Text = "R2"
        Me.RBTr_2.UseVisualStyleBackColor = True
        Me.RBTr_2.Location = New System.Drawing.Point(63, 1)
        Me.RBTr_2.Name = "RBTr_2"
        Me.RBTr_2.Size = New System.Drawing.Size(56, 22)
        Me.RBTr_2.TabIndex = 94
        '
        'RBTr_3
        '
        Me.RBTr_3.Text = "R3"
        Me.RBTr_3.UseVisualStyleBackColor = True
        Me.RBTr_3.Location = New System.Drawing.Point(123, 1)
        Me.RBTr_3.Name = "RBTr_3"
        Me.RBTr_3.Size = New System.Drawing.Size(56, 22)
        Me.RBTr_3.TabIndex = 95
        '
        'RBTr_4
        '
        Me.RBTr_4.Text = "R4"
        Me.RBTr_4.UseVisualStyleBackColor = True
        Me.RBTr_4.Location = New System.Drawing.Point(183, 1)
        Me.RBTr_4.Name = "RBTr_4"
        Me.RBTr_4.Size = New System.Drawing.Size(56, 22)
        Me.RBTr_4.TabIndex = 96
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Text = "Area alluvionabile"
        Me.Label44.Location = New System.Drawing.Point(12, 1359)
        Me.Label44.Name = "Label44"
        '
        'Panel23
        '
        Me.Panel23.Location = New System.Drawing.Point(340, 1356)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(126, 26)
        Me.Panel23.TabIndex = 97
        Me.Panel23.Controls.Add(Me.RBTalluvio_sì)
        Me.Panel23.Controls.Add(Me.RBTalluvio_no)
        '
        'RBTalluvio_sì
        '
        Me.RBTalluvio_sì.Text = "Sì"
        Me.RBTalluvio_sì.UseVisualStyleBackColor = True
        Me.RBTalluvio_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTalluvio_sì.Name = "RBTalluvio_sì"
        Me.RBTalluvio_sì.Size = New System.Drawing.Size(56, 22)
        Me.RBTalluvio_sì.TabIndex = 98
        '
        'RBTalluvio_no
        '
        Me.RBTalluvio_no.Text = "No"
        Me.RBTalluvio_no.UseVisualStyleBackColor = True
        Me.RBTalluvio_no.Location = New System.Drawing.Point(63, 1)
        Me.RBTalluvio_no.Name = "RBTalluvio_no"
        Me.RBTalluvio_no.Size = New System.Drawing.Size(56, 22)
        Me.RBTalluvio_no.TabIndex = 99
        '
        'BTTsalva
        '
        Me.BTTsalva.Text = "Salva"
        Me.BTTsalva.UseVisualStyleBackColor = True
        Me.BTTsalva.Location = New System.Drawing.Point(340, 1396)
        Me.BTTsalva.Name = "BTTsalva"
        Me.BTTsalva.Size = New System.Drawing.Size(100, 30)
        Me.BTTsalva.TabIndex = 100
        '
        'BTTstampa
        '
        Me.BTTstampa.Enabled = False
        Me.BTTstampa.Text = "Stampa"
        Me.BTTstampa.UseVisualStyleBackColor = True
        Me.BTTstampa.Location = New System.Drawing.Point(450, 1396)
        Me.BTTstampa.Name = "BTTstampa"
        Me.BTTstampa.Size = New System.Drawing.Size(100, 30)
        Me.BTTstampa.TabIndex = 101
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Text = "Chiudi"
        Me.BTTchiudi.UseVisualStyleBackColor = True
        Me.BTTchiudi.Location = New System.Drawing.Point(560, 1396)
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.Size = New System.Drawing.Size(100, 30)
        Me.BTTchiudi.TabIndex = 102
        '
        'TXBid_as
        '
        Me.TXBid_as.Visible = False
        Me.TXBid_as.Location = New System.Drawing.Point(12, 1396)
        Me.TXBid_as.Name = "TXBid_as"
        Me.TXBid_as.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_as.TabIndex = 103
        '
        'TXBid_as_m
        '
        Me.TXBid_as_m.Visible = False
        Me.TXBid_as_m.Location = New System.Drawing.Point(122, 1396)
        Me.TXBid_as_m.Name = "TXBid_as_m"
        Me.TXBid_as_m.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_as_m.TabIndex = 104
        '
        'TXBcheck
        '
        Me.TXBcheck.Visible = False
        Me.TXBcheck.Location = New System.Drawing.Point(232, 1396)
        Me.TXBcheck.Name = "TXBcheck"
        Me.TXBcheck.Size = New System.Drawing.Size(100, 23)
        Me.TXBcheck.TabIndex = 105
        '
        'scheda_AS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 12)
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.TXBcheck)
        Me.Controls.Add(Me.TXBid_as_m)
        Me.Controls.Add(Me.TXBid_as)
        Me.Controls.Add(Me.BTTchiudi)
        Me.Controls.Add(Me.BTTstampa)
        Me.Controls.Add(Me.BTTsalva)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.CKBlocal_3)
        Me.Controls.Add(Me.CKBlocal_2)
        Me.Controls.Add(Me.CKBlocal_1)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.CKBinst_5)
        Me.Controls.Add(Me.CKBinst_4)
        Me.Controls.Add(Me.CKBinst_3)
        Me.Controls.Add(Me.CKBinst_2)
        Me.Controls.Add(Me.CKBinst_1)
        Me.Controls.Add(Me.LBLtip)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.LBLzon)
        Me.Controls.Add(Me.CKBubi_2)
        Me.Controls.Add(Me.CKBubi_1)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.LBLmorf)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TXBn_interf)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TXBlungh)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TXBpiani_max)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TXBpiani_min)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TXBsuperf)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TXBaltezza)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TXBaltreUS)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TXBca)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TXBmurat)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TXBunità_GL)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TXBedifici_st)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TXBunità_st)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TXBid_infra_d)
        Me.Controls.Add(Me.TXBid_infra_c)
        Me.Controls.Add(Me.TXBid_infra_b)
        Me.Controls.Add(Me.TXBid_infra_a)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TXBid_area)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TXBid_aggreg_2)
        Me.Controls.Add(Me.TXBid_aggreg)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TXBsezione)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXBistat4)
        Me.Controls.Add(Me.CMBlocalità)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TXBistat3)
        Me.Controls.Add(Me.CMBcomune)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TXBistat2)
        Me.Controls.Add(Me.CMBprovincia)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TXBistat1)
        Me.Controls.Add(Me.CMBregione)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTPdata)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "scheda_AS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scheda AS - Aggregato strutturale"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
