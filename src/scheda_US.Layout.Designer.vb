Partial Public Class scheda_US
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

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
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXBid_unità = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXBid_area = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TXBid_infra_a = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_b = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_c = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_d = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXBindirizzo = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXBcivico = New System.Windows.Forms.TextBox()
        Me.LBLpos = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RBTisolato_sì = New System.Windows.Forms.RadioButton()
        Me.RBTisolato_no = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RBTposizio_1 = New System.Windows.Forms.RadioButton()
        Me.RBTposizio_2 = New System.Windows.Forms.RadioButton()
        Me.RBTposizio_3 = New System.Windows.Forms.RadioButton()
        Me.LBLfro = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RBTfronte_sì = New System.Windows.Forms.RadioButton()
        Me.RBTfronte_no = New System.Windows.Forms.RadioButton()
        Me.LBLspec = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RBTspec_sì = New System.Windows.Forms.RadioButton()
        Me.RBTspec_no = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RBTspecialis_1 = New System.Windows.Forms.RadioButton()
        Me.RBTspecialis_2 = New System.Windows.Forms.RadioButton()
        Me.RBTspecialis_3 = New System.Windows.Forms.RadioButton()
        Me.RBTspecialis_4 = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXBn_piani = New System.Windows.Forms.TextBox()
        Me.LBLint = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.RBTpiani_in_1 = New System.Windows.Forms.RadioButton()
        Me.RBTpiani_in_2 = New System.Windows.Forms.RadioButton()
        Me.RBTpiani_in_3 = New System.Windows.Forms.RadioButton()
        Me.RBTpiani_in_4 = New System.Windows.Forms.RadioButton()
        Me.LBLalt = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.RBTalt_piano_1 = New System.Windows.Forms.RadioButton()
        Me.RBTalt_piano_2 = New System.Windows.Forms.RadioButton()
        Me.RBTalt_piano_3 = New System.Windows.Forms.RadioButton()
        Me.RBTalt_piano_4 = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXBaltezza_tot = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.RBTvolume_sì = New System.Windows.Forms.RadioButton()
        Me.RBTvolume_no = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXBsuperf = New System.Windows.Forms.TextBox()
        Me.LBLstr = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RBTstrutt_1 = New System.Windows.Forms.RadioButton()
        Me.RBTstrutt_2 = New System.Windows.Forms.RadioButton()
        Me.RBTstrutt_3 = New System.Windows.Forms.RadioButton()
        Me.RBTstrutt_4 = New System.Windows.Forms.RadioButton()
        Me.RBTstrutt_5 = New System.Windows.Forms.RadioButton()
        Me.RBTstrutt_6 = New System.Windows.Forms.RadioButton()
        Me.RBTstrutt_7 = New System.Windows.Forms.RadioButton()
        Me.LBLtip_mu = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.RBTtipo_mur_1 = New System.Windows.Forms.RadioButton()
        Me.RBTtipo_mur_2 = New System.Windows.Forms.RadioButton()
        Me.RBTtipo_mur_3 = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.RBTcordoli_sì = New System.Windows.Forms.RadioButton()
        Me.RBTcordoli_no = New System.Windows.Forms.RadioButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.RBTpilastri_sì = New System.Windows.Forms.RadioButton()
        Me.RBTpilastri_no = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.RBTpilotis_sì = New System.Windows.Forms.RadioButton()
        Me.RBTpilotis_no = New System.Windows.Forms.RadioButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.RBTsoprael_sì = New System.Windows.Forms.RadioButton()
        Me.RBTsoprael_no = New System.Windows.Forms.RadioButton()
        Me.LBLdan = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.RBTdanno_1 = New System.Windows.Forms.RadioButton()
        Me.RBTdanno_2 = New System.Windows.Forms.RadioButton()
        Me.RBTdanno_3 = New System.Windows.Forms.RadioButton()
        Me.RBTdanno_4 = New System.Windows.Forms.RadioButton()
        Me.LBLman = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.RBTstato_man_1 = New System.Windows.Forms.RadioButton()
        Me.RBTstato_man_2 = New System.Windows.Forms.RadioButton()
        Me.RBTstato_man_3 = New System.Windows.Forms.RadioButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CKBpubb = New System.Windows.Forms.CheckBox()
        Me.CKBpriv = New System.Windows.Forms.CheckBox()
        Me.LBLmorf = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RBTmorf_1 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_2 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_3 = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CKBubi_1 = New System.Windows.Forms.CheckBox()
        Me.CKBubi_2 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RBTzona_1 = New System.Windows.Forms.RadioButton()
        Me.RBTzona_2 = New System.Windows.Forms.RadioButton()
        Me.RBTzona_3 = New System.Windows.Forms.RadioButton()
        Me.LBLtip = New System.Windows.Forms.Label()
        Me.CKBinst_1 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_2 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_3 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_4 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_5 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CKBlocal_1 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_2 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_3 = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RBTr_1 = New System.Windows.Forms.RadioButton()
        Me.RBTr_2 = New System.Windows.Forms.RadioButton()
        Me.RBTr_3 = New System.Windows.Forms.RadioButton()
        Me.RBTr_4 = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RBTalluvio_sì = New System.Windows.Forms.RadioButton()
        Me.RBTalluvio_no = New System.Windows.Forms.RadioButton()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CMBdestin = New System.Windows.Forms.ComboBox()
        Me.LBLuso_a = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.CKBuso_a = New System.Windows.Forms.CheckBox()
        Me.TXBuso_h = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CKBuso_b = New System.Windows.Forms.CheckBox()
        Me.TXBuso_i = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.CKBuso_c = New System.Windows.Forms.CheckBox()
        Me.TXBuso_j = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.CKBuso_d = New System.Windows.Forms.CheckBox()
        Me.TXBuso_k = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.CKBuso_e = New System.Windows.Forms.CheckBox()
        Me.TXBuso_l = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.CKBuso_f = New System.Windows.Forms.CheckBox()
        Me.TXBuso_m = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.CKBuso_g = New System.Windows.Forms.CheckBox()
        Me.TXBuso_n = New System.Windows.Forms.TextBox()
        Me.LBLepo = New System.Windows.Forms.Label()
        Me.CKBepoca_1 = New System.Windows.Forms.CheckBox()
        Me.CKBepoca_2 = New System.Windows.Forms.CheckBox()
        Me.CKBepoca_3 = New System.Windows.Forms.CheckBox()
        Me.CKBepoca_4 = New System.Windows.Forms.CheckBox()
        Me.CKBepoca_5 = New System.Windows.Forms.CheckBox()
        Me.CKBepoca_6 = New System.Windows.Forms.CheckBox()
        Me.CKBepoca_7 = New System.Windows.Forms.CheckBox()
        Me.CKBepoca_8 = New System.Windows.Forms.CheckBox()
        Me.LBLuti = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.RBTutilizz_1 = New System.Windows.Forms.RadioButton()
        Me.RBTutilizz_2 = New System.Windows.Forms.RadioButton()
        Me.RBTutilizz_3 = New System.Windows.Forms.RadioButton()
        Me.RBTutilizz_4 = New System.Windows.Forms.RadioButton()
        Me.RBTutilizz_5 = New System.Windows.Forms.RadioButton()
        Me.RBTutilizz_6 = New System.Windows.Forms.RadioButton()
        Me.RBTutilizz_7 = New System.Windows.Forms.RadioButton()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TXBoccup = New System.Windows.Forms.TextBox()
        Me.BTTsalva = New System.Windows.Forms.Button()
        Me.BTTstampa = New System.Windows.Forms.Button()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.TXBid_us = New System.Windows.Forms.TextBox()
        Me.TXBid_us_m = New System.Windows.Forms.TextBox()
        Me.TXBcheck = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Text = "SCHEDA US - UNITÀ STRUTTURALE"
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Data del rilievo"
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        '
        'DTPdata
        '
        Me.DTPdata.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTPdata.Location = New System.Drawing.Point(340, 40)
        Me.DTPdata.Size = New System.Drawing.Size(120, 23)
        Me.DTPdata.Name = "DTPdata"
        Me.DTPdata.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Regione (nome e codice ISTAT)"
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        '
        'CMBregione
        '
        Me.CMBregione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBregione.FormattingEnabled = True
        Me.CMBregione.Location = New System.Drawing.Point(340, 68)
        Me.CMBregione.Size = New System.Drawing.Size(230, 23)
        Me.CMBregione.Name = "CMBregione"
        Me.CMBregione.TabIndex = 5
        '
        'TXBistat1
        '
        Me.TXBistat1.Location = New System.Drawing.Point(578, 68)
        Me.TXBistat1.Size = New System.Drawing.Size(60, 23)
        Me.TXBistat1.Name = "TXBistat1"
        Me.TXBistat1.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Provincia (nome e codice ISTAT)"
        Me.Label4.Location = New System.Drawing.Point(12, 99)
        Me.Label4.Name = "Label4"
        '
        'CMBprovincia
        '
        Me.CMBprovincia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBprovincia.FormattingEnabled = True
        Me.CMBprovincia.Location = New System.Drawing.Point(340, 96)
        Me.CMBprovincia.Size = New System.Drawing.Size(230, 23)
        Me.CMBprovincia.Name = "CMBprovincia"
        Me.CMBprovincia.TabIndex = 8
        '
        'TXBistat2
        '
        Me.TXBistat2.Location = New System.Drawing.Point(578, 96)
        Me.TXBistat2.Size = New System.Drawing.Size(60, 23)
        Me.TXBistat2.Name = "TXBistat2"
        Me.TXBistat2.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Comune (nome e codice ISTAT)"
        Me.Label5.Location = New System.Drawing.Point(12, 127)
        Me.Label5.Name = "Label5"
        '
        'CMBcomune
        '
        Me.CMBcomune.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBcomune.FormattingEnabled = True
        Me.CMBcomune.Location = New System.Drawing.Point(340, 124)
        Me.CMBcomune.Size = New System.Drawing.Size(230, 23)
        Me.CMBcomune.Name = "CMBcomune"
        Me.CMBcomune.TabIndex = 11
        '
        'TXBistat3
        '
        Me.TXBistat3.Location = New System.Drawing.Point(578, 124)
        Me.TXBistat3.Size = New System.Drawing.Size(60, 23)
        Me.TXBistat3.Name = "TXBistat3"
        Me.TXBistat3.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Località (nome e codice ISTAT)"
        Me.Label6.Location = New System.Drawing.Point(12, 155)
        Me.Label6.Name = "Label6"
        '
        'CMBlocalità
        '
        Me.CMBlocalità.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBlocalità.FormattingEnabled = True
        Me.CMBlocalità.Location = New System.Drawing.Point(340, 152)
        Me.CMBlocalità.Size = New System.Drawing.Size(230, 23)
        Me.CMBlocalità.Name = "CMBlocalità"
        Me.CMBlocalità.TabIndex = 14
        '
        'TXBistat4
        '
        Me.TXBistat4.Location = New System.Drawing.Point(578, 152)
        Me.TXBistat4.Size = New System.Drawing.Size(60, 23)
        Me.TXBistat4.Name = "TXBistat4"
        Me.TXBistat4.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Sezione di censimento"
        Me.Label7.Location = New System.Drawing.Point(12, 183)
        Me.Label7.Name = "Label7"
        '
        'TXBsezione
        '
        Me.TXBsezione.Location = New System.Drawing.Point(340, 180)
        Me.TXBsezione.Size = New System.Drawing.Size(100, 23)
        Me.TXBsezione.Name = "TXBsezione"
        Me.TXBsezione.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Identificativo dell'aggregato strutturale"
        Me.Label8.Location = New System.Drawing.Point(12, 211)
        Me.Label8.Name = "Label8"
        '
        'TXBid_aggreg
        '
        Me.TXBid_aggreg.MaxLength = 10
        Me.TXBid_aggreg.Location = New System.Drawing.Point(340, 208)
        Me.TXBid_aggreg.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_aggreg.Name = "TXBid_aggreg"
        Me.TXBid_aggreg.TabIndex = 19
        '
        'TXBid_aggreg_2
        '
        Me.TXBid_aggreg_2.MaxLength = 2
        Me.TXBid_aggreg_2.Text = "00"
        Me.TXBid_aggreg_2.Location = New System.Drawing.Point(448, 208)
        Me.TXBid_aggreg_2.Size = New System.Drawing.Size(40, 23)
        Me.TXBid_aggreg_2.Name = "TXBid_aggreg_2"
        Me.TXBid_aggreg_2.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Identificativo dell'unità strutturale"
        Me.Label10.Location = New System.Drawing.Point(12, 239)
        Me.Label10.Name = "Label10"
        '
        'TXBid_unità
        '
        Me.TXBid_unità.MaxLength = 3
        Me.TXBid_unità.Location = New System.Drawing.Point(340, 236)
        Me.TXBid_unità.Size = New System.Drawing.Size(60, 23)
        Me.TXBid_unità.Name = "TXBid_unità"
        Me.TXBid_unità.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Text = "Area di emergenza (AE) su cui l'US interferisce"
        Me.Label11.Location = New System.Drawing.Point(12, 267)
        Me.Label11.Name = "Label11"
        '
        'TXBid_area
        '
        Me.TXBid_area.MaxLength = 10
        Me.TXBid_area.Location = New System.Drawing.Point(340, 264)
        Me.TXBid_area.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_area.Name = "TXBid_area"
        Me.TXBid_area.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Infrastrutture (AC) su cui l'US interferisce"
        Me.Label12.Location = New System.Drawing.Point(12, 295)
        Me.Label12.Name = "Label12"
        '
        'TXBid_infra_a
        '
        Me.TXBid_infra_a.MaxLength = 10
        Me.TXBid_infra_a.Location = New System.Drawing.Point(340, 292)
        Me.TXBid_infra_a.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_a.Name = "TXBid_infra_a"
        Me.TXBid_infra_a.TabIndex = 26
        '
        'TXBid_infra_b
        '
        Me.TXBid_infra_b.MaxLength = 10
        Me.TXBid_infra_b.Enabled = False
        Me.TXBid_infra_b.Location = New System.Drawing.Point(448, 292)
        Me.TXBid_infra_b.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_b.Name = "TXBid_infra_b"
        Me.TXBid_infra_b.TabIndex = 27
        '
        'TXBid_infra_c
        '
        Me.TXBid_infra_c.MaxLength = 10
        Me.TXBid_infra_c.Enabled = False
        Me.TXBid_infra_c.Location = New System.Drawing.Point(556, 292)
        Me.TXBid_infra_c.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_c.Name = "TXBid_infra_c"
        Me.TXBid_infra_c.TabIndex = 28
        '
        'TXBid_infra_d
        '
        Me.TXBid_infra_d.MaxLength = 10
        Me.TXBid_infra_d.Enabled = False
        Me.TXBid_infra_d.Location = New System.Drawing.Point(664, 292)
        Me.TXBid_infra_d.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_d.Name = "TXBid_infra_d"
        Me.TXBid_infra_d.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Text = "Indirizzo"
        Me.Label13.Location = New System.Drawing.Point(12, 323)
        Me.Label13.Name = "Label13"
        '
        'TXBindirizzo
        '
        Me.TXBindirizzo.Location = New System.Drawing.Point(340, 320)
        Me.TXBindirizzo.Size = New System.Drawing.Size(400, 23)
        Me.TXBindirizzo.Name = "TXBindirizzo"
        Me.TXBindirizzo.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Numero civico"
        Me.Label14.Location = New System.Drawing.Point(12, 351)
        Me.Label14.Name = "Label14"
        '
        'TXBcivico
        '
        Me.TXBcivico.Location = New System.Drawing.Point(340, 348)
        Me.TXBcivico.Size = New System.Drawing.Size(60, 23)
        Me.TXBcivico.Name = "TXBcivico"
        Me.TXBcivico.TabIndex = 33
        '
        'LBLpos
        '
        Me.LBLpos.AutoSize = True
        Me.LBLpos.Text = "Unità strutturale isolata"
        Me.LBLpos.Location = New System.Drawing.Point(12, 379)
        Me.LBLpos.Name = "LBLpos"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(340, 376)
        Me.Panel1.Size = New System.Drawing.Size(91, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 35
        Me.Panel1.Controls.Add(Me.RBTisolato_sì)
        Me.Panel1.Controls.Add(Me.RBTisolato_no)
        '
        'RBTisolato_sì
        '
        Me.RBTisolato_sì.Text = "Sì"
        Me.RBTisolato_sì.UseVisualStyleBackColor = True
        Me.RBTisolato_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTisolato_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTisolato_sì.Name = "RBTisolato_sì"
        Me.RBTisolato_sì.TabIndex = 36
        '
        'RBTisolato_no
        '
        Me.RBTisolato_no.Text = "No"
        Me.RBTisolato_no.UseVisualStyleBackColor = True
        Me.RBTisolato_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTisolato_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTisolato_no.Name = "RBTisolato_no"
        Me.RBTisolato_no.TabIndex = 37
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Text = "Posizione nell'aggregato"
        Me.Label18.Location = New System.Drawing.Point(12, 409)
        Me.Label18.Name = "Label18"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(340, 406)
        Me.Panel2.Size = New System.Drawing.Size(279, 26)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.TabIndex = 39
        Me.Panel2.Controls.Add(Me.RBTposizio_1)
        Me.Panel2.Controls.Add(Me.RBTposizio_2)
        Me.Panel2.Controls.Add(Me.RBTposizio_3)
        '
        'RBTposizio_1
        '
        Me.RBTposizio_1.Text = "Interna"
        Me.RBTposizio_1.UseVisualStyleBackColor = True
        Me.RBTposizio_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTposizio_1.Size = New System.Drawing.Size(74, 22)
        Me.RBTposizio_1.Name = "RBTposizio_1"
        Me.RBTposizio_1.TabIndex = 40
        '
        'RBTposizio_2
        '
        Me.RBTposizio_2.Text = "D'estremità"
        Me.RBTposizio_2.UseVisualStyleBackColor = True
        Me.RBTposizio_2.Location = New System.Drawing.Point(83, 1)
        Me.RBTposizio_2.Size = New System.Drawing.Size(103, 22)
        Me.RBTposizio_2.Name = "RBTposizio_2"
        Me.RBTposizio_2.TabIndex = 41
        '
        'RBTposizio_3
        '
        Me.RBTposizio_3.Text = "D'angolo"
        Me.RBTposizio_3.UseVisualStyleBackColor = True
        Me.RBTposizio_3.Location = New System.Drawing.Point(192, 1)
        Me.RBTposizio_3.Size = New System.Drawing.Size(81, 22)
        Me.RBTposizio_3.Name = "RBTposizio_3"
        Me.RBTposizio_3.TabIndex = 42
        '
        'LBLfro
        '
        Me.LBLfro.AutoSize = True
        Me.LBLfro.Text = "Fronte su un'area (AE) o un'infrastruttura (AC)"
        Me.LBLfro.Location = New System.Drawing.Point(12, 439)
        Me.LBLfro.Name = "LBLfro"
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(340, 436)
        Me.Panel11.Size = New System.Drawing.Size(91, 26)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.TabIndex = 44
        Me.Panel11.Controls.Add(Me.RBTfronte_sì)
        Me.Panel11.Controls.Add(Me.RBTfronte_no)
        '
        'RBTfronte_sì
        '
        Me.RBTfronte_sì.Text = "Sì"
        Me.RBTfronte_sì.UseVisualStyleBackColor = True
        Me.RBTfronte_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTfronte_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTfronte_sì.Name = "RBTfronte_sì"
        Me.RBTfronte_sì.TabIndex = 45
        '
        'RBTfronte_no
        '
        Me.RBTfronte_no.Text = "No"
        Me.RBTfronte_no.UseVisualStyleBackColor = True
        Me.RBTfronte_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTfronte_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTfronte_no.Name = "RBTfronte_no"
        Me.RBTfronte_no.TabIndex = 46
        '
        'LBLspec
        '
        Me.LBLspec.AutoSize = True
        Me.LBLspec.Text = "Struttura specialistica"
        Me.LBLspec.Location = New System.Drawing.Point(12, 469)
        Me.LBLspec.Name = "LBLspec"
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(340, 466)
        Me.Panel4.Size = New System.Drawing.Size(91, 26)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.TabIndex = 48
        Me.Panel4.Controls.Add(Me.RBTspec_sì)
        Me.Panel4.Controls.Add(Me.RBTspec_no)
        '
        'RBTspec_sì
        '
        Me.RBTspec_sì.Text = "Sì"
        Me.RBTspec_sì.UseVisualStyleBackColor = True
        Me.RBTspec_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTspec_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTspec_sì.Name = "RBTspec_sì"
        Me.RBTspec_sì.TabIndex = 49
        '
        'RBTspec_no
        '
        Me.RBTspec_no.Text = "No"
        Me.RBTspec_no.UseVisualStyleBackColor = True
        Me.RBTspec_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTspec_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTspec_no.Name = "RBTspec_no"
        Me.RBTspec_no.TabIndex = 50
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Text = "Tipo di struttura specialistica"
        Me.Label19.Location = New System.Drawing.Point(12, 499)
        Me.Label19.Name = "Label19"
        '
        'Panel9
        '
        Me.Panel9.Enabled = False
        Me.Panel9.Location = New System.Drawing.Point(340, 496)
        Me.Panel9.Size = New System.Drawing.Size(402, 26)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.TabIndex = 52
        Me.Panel9.Controls.Add(Me.RBTspecialis_1)
        Me.Panel9.Controls.Add(Me.RBTspecialis_2)
        Me.Panel9.Controls.Add(Me.RBTspecialis_3)
        Me.Panel9.Controls.Add(Me.RBTspecialis_4)
        '
        'RBTspecialis_1
        '
        Me.RBTspecialis_1.Text = "Capannone"
        Me.RBTspecialis_1.UseVisualStyleBackColor = True
        Me.RBTspecialis_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTspecialis_1.Size = New System.Drawing.Size(88, 22)
        Me.RBTspecialis_1.Name = "RBTspecialis_1"
        Me.RBTspecialis_1.TabIndex = 53
        '
        'RBTspecialis_2
        '
        Me.RBTspecialis_2.Text = "Chiesa"
        Me.RBTspecialis_2.UseVisualStyleBackColor = True
        Me.RBTspecialis_2.Location = New System.Drawing.Point(97, 1)
        Me.RBTspecialis_2.Size = New System.Drawing.Size(67, 22)
        Me.RBTspecialis_2.Name = "RBTspecialis_2"
        Me.RBTspecialis_2.TabIndex = 54
        '
        'RBTspecialis_3
        '
        Me.RBTspecialis_3.Text = "Sala per spettacoli"
        Me.RBTspecialis_3.UseVisualStyleBackColor = True
        Me.RBTspecialis_3.Location = New System.Drawing.Point(170, 1)
        Me.RBTspecialis_3.Size = New System.Drawing.Size(160, 22)
        Me.RBTspecialis_3.Name = "RBTspecialis_3"
        Me.RBTspecialis_3.TabIndex = 55
        '
        'RBTspecialis_4
        '
        Me.RBTspecialis_4.Text = "Altro"
        Me.RBTspecialis_4.UseVisualStyleBackColor = True
        Me.RBTspecialis_4.Location = New System.Drawing.Point(336, 1)
        Me.RBTspecialis_4.Size = New System.Drawing.Size(60, 22)
        Me.RBTspecialis_4.Name = "RBTspecialis_4"
        Me.RBTspecialis_4.TabIndex = 56
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Text = "Numero di piani totali (compresi gli interrati)"
        Me.Label21.Location = New System.Drawing.Point(12, 529)
        Me.Label21.Name = "Label21"
        '
        'TXBn_piani
        '
        Me.TXBn_piani.Text = "0"
        Me.TXBn_piani.Location = New System.Drawing.Point(340, 526)
        Me.TXBn_piani.Size = New System.Drawing.Size(60, 23)
        Me.TXBn_piani.Name = "TXBn_piani"
        Me.TXBn_piani.TabIndex = 58
        '
        'LBLint
        '
        Me.LBLint.AutoSize = True
        Me.LBLint.Text = "Piani interrati"
        Me.LBLint.Location = New System.Drawing.Point(12, 557)
        Me.LBLint.Name = "LBLint"
        '
        'Panel17
        '
        Me.Panel17.Location = New System.Drawing.Point(340, 554)
        Me.Panel17.Size = New System.Drawing.Size(194, 26)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.TabIndex = 60
        Me.Panel17.Controls.Add(Me.RBTpiani_in_1)
        Me.Panel17.Controls.Add(Me.RBTpiani_in_2)
        Me.Panel17.Controls.Add(Me.RBTpiani_in_3)
        Me.Panel17.Controls.Add(Me.RBTpiani_in_4)
        '
        'RBTpiani_in_1
        '
        Me.RBTpiani_in_1.Text = "0"
        Me.RBTpiani_in_1.UseVisualStyleBackColor = True
        Me.RBTpiani_in_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTpiani_in_1.Size = New System.Drawing.Size(31, 22)
        Me.RBTpiani_in_1.Name = "RBTpiani_in_1"
        Me.RBTpiani_in_1.TabIndex = 61
        '
        'RBTpiani_in_2
        '
        Me.RBTpiani_in_2.Text = "1"
        Me.RBTpiani_in_2.UseVisualStyleBackColor = True
        Me.RBTpiani_in_2.Location = New System.Drawing.Point(40, 1)
        Me.RBTpiani_in_2.Size = New System.Drawing.Size(31, 22)
        Me.RBTpiani_in_2.Name = "RBTpiani_in_2"
        Me.RBTpiani_in_2.TabIndex = 62
        '
        'RBTpiani_in_3
        '
        Me.RBTpiani_in_3.Text = "2"
        Me.RBTpiani_in_3.UseVisualStyleBackColor = True
        Me.RBTpiani_in_3.Location = New System.Drawing.Point(77, 1)
        Me.RBTpiani_in_3.Size = New System.Drawing.Size(31, 22)
        Me.RBTpiani_in_3.Name = "RBTpiani_in_3"
        Me.RBTpiani_in_3.TabIndex = 63
        '
        'RBTpiani_in_4
        '
        Me.RBTpiani_in_4.Text = "3 o più"
        Me.RBTpiani_in_4.UseVisualStyleBackColor = True
        Me.RBTpiani_in_4.Location = New System.Drawing.Point(114, 1)
        Me.RBTpiani_in_4.Size = New System.Drawing.Size(74, 22)
        Me.RBTpiani_in_4.Name = "RBTpiani_in_4"
        Me.RBTpiani_in_4.TabIndex = 64
        '
        'LBLalt
        '
        Me.LBLalt.AutoSize = True
        Me.LBLalt.Text = "Altezza media di piano"
        Me.LBLalt.Location = New System.Drawing.Point(12, 587)
        Me.LBLalt.Name = "LBLalt"
        '
        'Panel18
        '
        Me.Panel18.Location = New System.Drawing.Point(340, 584)
        Me.Panel18.Size = New System.Drawing.Size(532, 26)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.TabIndex = 66
        Me.Panel18.Controls.Add(Me.RBTalt_piano_1)
        Me.Panel18.Controls.Add(Me.RBTalt_piano_2)
        Me.Panel18.Controls.Add(Me.RBTalt_piano_3)
        Me.Panel18.Controls.Add(Me.RBTalt_piano_4)
        '
        'RBTalt_piano_1
        '
        Me.RBTalt_piano_1.Text = "Fino a 2,50 m"
        Me.RBTalt_piano_1.UseVisualStyleBackColor = True
        Me.RBTalt_piano_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTalt_piano_1.Size = New System.Drawing.Size(117, 22)
        Me.RBTalt_piano_1.Name = "RBTalt_piano_1"
        Me.RBTalt_piano_1.TabIndex = 67
        '
        'RBTalt_piano_2
        '
        Me.RBTalt_piano_2.Text = "Da 2,50 a 3,50 m"
        Me.RBTalt_piano_2.UseVisualStyleBackColor = True
        Me.RBTalt_piano_2.Location = New System.Drawing.Point(126, 1)
        Me.RBTalt_piano_2.Size = New System.Drawing.Size(139, 22)
        Me.RBTalt_piano_2.Name = "RBTalt_piano_2"
        Me.RBTalt_piano_2.TabIndex = 68
        '
        'RBTalt_piano_3
        '
        Me.RBTalt_piano_3.Text = "Da 3,50 a 5,00 m"
        Me.RBTalt_piano_3.UseVisualStyleBackColor = True
        Me.RBTalt_piano_3.Location = New System.Drawing.Point(271, 1)
        Me.RBTalt_piano_3.Size = New System.Drawing.Size(139, 22)
        Me.RBTalt_piano_3.Name = "RBTalt_piano_3"
        Me.RBTalt_piano_3.TabIndex = 69
        '
        'RBTalt_piano_4
        '
        Me.RBTalt_piano_4.Text = "Oltre 5,00 m"
        Me.RBTalt_piano_4.UseVisualStyleBackColor = True
        Me.RBTalt_piano_4.Location = New System.Drawing.Point(416, 1)
        Me.RBTalt_piano_4.Size = New System.Drawing.Size(110, 22)
        Me.RBTalt_piano_4.Name = "RBTalt_piano_4"
        Me.RBTalt_piano_4.TabIndex = 70
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Text = "Altezza totale (m)"
        Me.Label22.Location = New System.Drawing.Point(12, 617)
        Me.Label22.Name = "Label22"
        '
        'TXBaltezza_tot
        '
        Me.TXBaltezza_tot.Text = "0"
        Me.TXBaltezza_tot.Location = New System.Drawing.Point(340, 614)
        Me.TXBaltezza_tot.Size = New System.Drawing.Size(60, 23)
        Me.TXBaltezza_tot.Name = "TXBaltezza_tot"
        Me.TXBaltezza_tot.TabIndex = 72
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Text = "Volume unico"
        Me.Label23.Location = New System.Drawing.Point(12, 645)
        Me.Label23.Name = "Label23"
        '
        'Panel23
        '
        Me.Panel23.Location = New System.Drawing.Point(340, 642)
        Me.Panel23.Size = New System.Drawing.Size(91, 26)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.TabIndex = 74
        Me.Panel23.Controls.Add(Me.RBTvolume_sì)
        Me.Panel23.Controls.Add(Me.RBTvolume_no)
        '
        'RBTvolume_sì
        '
        Me.RBTvolume_sì.Text = "Sì"
        Me.RBTvolume_sì.UseVisualStyleBackColor = True
        Me.RBTvolume_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTvolume_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTvolume_sì.Name = "RBTvolume_sì"
        Me.RBTvolume_sì.TabIndex = 75
        '
        'RBTvolume_no
        '
        Me.RBTvolume_no.Text = "No"
        Me.RBTvolume_no.UseVisualStyleBackColor = True
        Me.RBTvolume_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTvolume_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTvolume_no.Name = "RBTvolume_no"
        Me.RBTvolume_no.TabIndex = 76
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Text = "Superficie media di piano (m²)"
        Me.Label24.Location = New System.Drawing.Point(12, 675)
        Me.Label24.Name = "Label24"
        '
        'TXBsuperf
        '
        Me.TXBsuperf.Text = "0"
        Me.TXBsuperf.Location = New System.Drawing.Point(340, 672)
        Me.TXBsuperf.Size = New System.Drawing.Size(60, 23)
        Me.TXBsuperf.Name = "TXBsuperf"
        Me.TXBsuperf.TabIndex = 78
        '
        'LBLstr
        '
        Me.LBLstr.AutoSize = True
        Me.LBLstr.Text = "Strutture verticali"
        Me.LBLstr.Location = New System.Drawing.Point(12, 703)
        Me.LBLstr.Name = "LBLstr"
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(340, 700)
        Me.Panel3.Size = New System.Drawing.Size(613, 51)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.TabIndex = 80
        Me.Panel3.Controls.Add(Me.RBTstrutt_1)
        Me.Panel3.Controls.Add(Me.RBTstrutt_2)
        Me.Panel3.Controls.Add(Me.RBTstrutt_3)
        Me.Panel3.Controls.Add(Me.RBTstrutt_4)
        Me.Panel3.Controls.Add(Me.RBTstrutt_5)
        Me.Panel3.Controls.Add(Me.RBTstrutt_6)
        Me.Panel3.Controls.Add(Me.RBTstrutt_7)
        '
        'RBTstrutt_1
        '
        Me.RBTstrutt_1.Text = "Cemento armato"
        Me.RBTstrutt_1.UseVisualStyleBackColor = True
        Me.RBTstrutt_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTstrutt_1.Size = New System.Drawing.Size(124, 22)
        Me.RBTstrutt_1.Name = "RBTstrutt_1"
        Me.RBTstrutt_1.TabIndex = 81
        '
        'RBTstrutt_2
        '
        Me.RBTstrutt_2.Text = "Acciaio"
        Me.RBTstrutt_2.UseVisualStyleBackColor = True
        Me.RBTstrutt_2.Location = New System.Drawing.Point(133, 1)
        Me.RBTstrutt_2.Size = New System.Drawing.Size(74, 22)
        Me.RBTstrutt_2.Name = "RBTstrutt_2"
        Me.RBTstrutt_2.TabIndex = 82
        '
        'RBTstrutt_3
        '
        Me.RBTstrutt_3.Text = "Legno"
        Me.RBTstrutt_3.UseVisualStyleBackColor = True
        Me.RBTstrutt_3.Location = New System.Drawing.Point(213, 1)
        Me.RBTstrutt_3.Size = New System.Drawing.Size(60, 22)
        Me.RBTstrutt_3.Name = "RBTstrutt_3"
        Me.RBTstrutt_3.TabIndex = 83
        '
        'RBTstrutt_4
        '
        Me.RBTstrutt_4.Text = "Muratura"
        Me.RBTstrutt_4.UseVisualStyleBackColor = True
        Me.RBTstrutt_4.Location = New System.Drawing.Point(279, 1)
        Me.RBTstrutt_4.Size = New System.Drawing.Size(81, 22)
        Me.RBTstrutt_4.Name = "RBTstrutt_4"
        Me.RBTstrutt_4.TabIndex = 84
        '
        'RBTstrutt_5
        '
        Me.RBTstrutt_5.Text = "Mista muratura e c.a."
        Me.RBTstrutt_5.UseVisualStyleBackColor = True
        Me.RBTstrutt_5.Location = New System.Drawing.Point(366, 1)
        Me.RBTstrutt_5.Size = New System.Drawing.Size(175, 22)
        Me.RBTstrutt_5.Name = "RBTstrutt_5"
        Me.RBTstrutt_5.TabIndex = 85
        '
        'RBTstrutt_6
        '
        Me.RBTstrutt_6.Text = "Altro"
        Me.RBTstrutt_6.UseVisualStyleBackColor = True
        Me.RBTstrutt_6.Location = New System.Drawing.Point(547, 1)
        Me.RBTstrutt_6.Size = New System.Drawing.Size(60, 22)
        Me.RBTstrutt_6.Name = "RBTstrutt_6"
        Me.RBTstrutt_6.TabIndex = 86
        '
        'RBTstrutt_7
        '
        Me.RBTstrutt_7.Text = "Non identificate"
        Me.RBTstrutt_7.UseVisualStyleBackColor = True
        Me.RBTstrutt_7.Location = New System.Drawing.Point(3, 26)
        Me.RBTstrutt_7.Size = New System.Drawing.Size(139, 22)
        Me.RBTstrutt_7.Name = "RBTstrutt_7"
        Me.RBTstrutt_7.TabIndex = 87
        '
        'LBLtip_mu
        '
        Me.LBLtip_mu.AutoSize = True
        Me.LBLtip_mu.Text = "Tipo di muratura"
        Me.LBLtip_mu.Location = New System.Drawing.Point(12, 758)
        Me.LBLtip_mu.Name = "LBLtip_mu"
        '
        'Panel20
        '
        Me.Panel20.Enabled = False
        Me.Panel20.Location = New System.Drawing.Point(340, 755)
        Me.Panel20.Size = New System.Drawing.Size(452, 26)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.TabIndex = 89
        Me.Panel20.Controls.Add(Me.RBTtipo_mur_1)
        Me.Panel20.Controls.Add(Me.RBTtipo_mur_2)
        Me.Panel20.Controls.Add(Me.RBTtipo_mur_3)
        '
        'RBTtipo_mur_1
        '
        Me.RBTtipo_mur_1.Enabled = False
        Me.RBTtipo_mur_1.Text = "Di buona qualità"
        Me.RBTtipo_mur_1.UseVisualStyleBackColor = True
        Me.RBTtipo_mur_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTtipo_mur_1.Size = New System.Drawing.Size(139, 22)
        Me.RBTtipo_mur_1.Name = "RBTtipo_mur_1"
        Me.RBTtipo_mur_1.TabIndex = 90
        '
        'RBTtipo_mur_2
        '
        Me.RBTtipo_mur_2.Enabled = False
        Me.RBTtipo_mur_2.Text = "Di cattiva qualità"
        Me.RBTtipo_mur_2.UseVisualStyleBackColor = True
        Me.RBTtipo_mur_2.Location = New System.Drawing.Point(148, 1)
        Me.RBTtipo_mur_2.Size = New System.Drawing.Size(153, 22)
        Me.RBTtipo_mur_2.Name = "RBTtipo_mur_2"
        Me.RBTtipo_mur_2.TabIndex = 91
        '
        'RBTtipo_mur_3
        '
        Me.RBTtipo_mur_3.Enabled = False
        Me.RBTtipo_mur_3.Text = "Non identificata"
        Me.RBTtipo_mur_3.UseVisualStyleBackColor = True
        Me.RBTtipo_mur_3.Location = New System.Drawing.Point(307, 1)
        Me.RBTtipo_mur_3.Size = New System.Drawing.Size(139, 22)
        Me.RBTtipo_mur_3.Name = "RBTtipo_mur_3"
        Me.RBTtipo_mur_3.TabIndex = 92
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Text = "Cordoli o catene"
        Me.Label25.Location = New System.Drawing.Point(12, 788)
        Me.Label25.Name = "Label25"
        '
        'Panel19
        '
        Me.Panel19.Location = New System.Drawing.Point(340, 785)
        Me.Panel19.Size = New System.Drawing.Size(91, 26)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.TabIndex = 94
        Me.Panel19.Controls.Add(Me.RBTcordoli_sì)
        Me.Panel19.Controls.Add(Me.RBTcordoli_no)
        '
        'RBTcordoli_sì
        '
        Me.RBTcordoli_sì.Text = "Sì"
        Me.RBTcordoli_sì.UseVisualStyleBackColor = True
        Me.RBTcordoli_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTcordoli_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTcordoli_sì.Name = "RBTcordoli_sì"
        Me.RBTcordoli_sì.TabIndex = 95
        '
        'RBTcordoli_no
        '
        Me.RBTcordoli_no.Text = "No"
        Me.RBTcordoli_no.UseVisualStyleBackColor = True
        Me.RBTcordoli_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTcordoli_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTcordoli_no.Name = "RBTcordoli_no"
        Me.RBTcordoli_no.TabIndex = 96
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Text = "Pilastri isolati"
        Me.Label26.Location = New System.Drawing.Point(12, 818)
        Me.Label26.Name = "Label26"
        '
        'Panel22
        '
        Me.Panel22.Location = New System.Drawing.Point(340, 815)
        Me.Panel22.Size = New System.Drawing.Size(91, 26)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.TabIndex = 98
        Me.Panel22.Controls.Add(Me.RBTpilastri_sì)
        Me.Panel22.Controls.Add(Me.RBTpilastri_no)
        '
        'RBTpilastri_sì
        '
        Me.RBTpilastri_sì.Text = "Sì"
        Me.RBTpilastri_sì.UseVisualStyleBackColor = True
        Me.RBTpilastri_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTpilastri_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTpilastri_sì.Name = "RBTpilastri_sì"
        Me.RBTpilastri_sì.TabIndex = 99
        '
        'RBTpilastri_no
        '
        Me.RBTpilastri_no.Text = "No"
        Me.RBTpilastri_no.UseVisualStyleBackColor = True
        Me.RBTpilastri_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTpilastri_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTpilastri_no.Name = "RBTpilastri_no"
        Me.RBTpilastri_no.TabIndex = 100
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Text = "Piano terra su pilastri (pilotis)"
        Me.Label27.Location = New System.Drawing.Point(12, 848)
        Me.Label27.Name = "Label27"
        '
        'Panel21
        '
        Me.Panel21.Location = New System.Drawing.Point(340, 845)
        Me.Panel21.Size = New System.Drawing.Size(91, 26)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.TabIndex = 102
        Me.Panel21.Controls.Add(Me.RBTpilotis_sì)
        Me.Panel21.Controls.Add(Me.RBTpilotis_no)
        '
        'RBTpilotis_sì
        '
        Me.RBTpilotis_sì.Text = "Sì"
        Me.RBTpilotis_sì.UseVisualStyleBackColor = True
        Me.RBTpilotis_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTpilotis_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTpilotis_sì.Name = "RBTpilotis_sì"
        Me.RBTpilotis_sì.TabIndex = 103
        '
        'RBTpilotis_no
        '
        Me.RBTpilotis_no.Text = "No"
        Me.RBTpilotis_no.UseVisualStyleBackColor = True
        Me.RBTpilotis_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTpilotis_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTpilotis_no.Name = "RBTpilotis_no"
        Me.RBTpilotis_no.TabIndex = 104
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Text = "Sopraelevazione"
        Me.Label30.Location = New System.Drawing.Point(12, 878)
        Me.Label30.Name = "Label30"
        '
        'Panel24
        '
        Me.Panel24.Location = New System.Drawing.Point(340, 875)
        Me.Panel24.Size = New System.Drawing.Size(91, 26)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.TabIndex = 106
        Me.Panel24.Controls.Add(Me.RBTsoprael_sì)
        Me.Panel24.Controls.Add(Me.RBTsoprael_no)
        '
        'RBTsoprael_sì
        '
        Me.RBTsoprael_sì.Text = "Sì"
        Me.RBTsoprael_sì.UseVisualStyleBackColor = True
        Me.RBTsoprael_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTsoprael_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTsoprael_sì.Name = "RBTsoprael_sì"
        Me.RBTsoprael_sì.TabIndex = 107
        '
        'RBTsoprael_no
        '
        Me.RBTsoprael_no.Text = "No"
        Me.RBTsoprael_no.UseVisualStyleBackColor = True
        Me.RBTsoprael_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTsoprael_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTsoprael_no.Name = "RBTsoprael_no"
        Me.RBTsoprael_no.TabIndex = 108
        '
        'LBLdan
        '
        Me.LBLdan.AutoSize = True
        Me.LBLdan.Text = "Danno"
        Me.LBLdan.Location = New System.Drawing.Point(12, 908)
        Me.LBLdan.Name = "LBLdan"
        '
        'Panel26
        '
        Me.Panel26.Location = New System.Drawing.Point(340, 905)
        Me.Panel26.Size = New System.Drawing.Size(374, 26)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.TabIndex = 110
        Me.Panel26.Controls.Add(Me.RBTdanno_1)
        Me.Panel26.Controls.Add(Me.RBTdanno_2)
        Me.Panel26.Controls.Add(Me.RBTdanno_3)
        Me.Panel26.Controls.Add(Me.RBTdanno_4)
        '
        'RBTdanno_1
        '
        Me.RBTdanno_1.Text = "Nessuno"
        Me.RBTdanno_1.UseVisualStyleBackColor = True
        Me.RBTdanno_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTdanno_1.Size = New System.Drawing.Size(74, 22)
        Me.RBTdanno_1.Name = "RBTdanno_1"
        Me.RBTdanno_1.TabIndex = 111
        '
        'RBTdanno_2
        '
        Me.RBTdanno_2.Text = "Leggero"
        Me.RBTdanno_2.UseVisualStyleBackColor = True
        Me.RBTdanno_2.Location = New System.Drawing.Point(83, 1)
        Me.RBTdanno_2.Size = New System.Drawing.Size(74, 22)
        Me.RBTdanno_2.Name = "RBTdanno_2"
        Me.RBTdanno_2.TabIndex = 112
        '
        'RBTdanno_3
        '
        Me.RBTdanno_3.Text = "Medio-grave"
        Me.RBTdanno_3.UseVisualStyleBackColor = True
        Me.RBTdanno_3.Location = New System.Drawing.Point(163, 1)
        Me.RBTdanno_3.Size = New System.Drawing.Size(103, 22)
        Me.RBTdanno_3.Name = "RBTdanno_3"
        Me.RBTdanno_3.TabIndex = 113
        '
        'RBTdanno_4
        '
        Me.RBTdanno_4.Text = "Gravissimo"
        Me.RBTdanno_4.UseVisualStyleBackColor = True
        Me.RBTdanno_4.Location = New System.Drawing.Point(272, 1)
        Me.RBTdanno_4.Size = New System.Drawing.Size(96, 22)
        Me.RBTdanno_4.Name = "RBTdanno_4"
        Me.RBTdanno_4.TabIndex = 114
        '
        'LBLman
        '
        Me.LBLman.AutoSize = True
        Me.LBLman.Text = "Stato di manutenzione"
        Me.LBLman.Location = New System.Drawing.Point(12, 938)
        Me.LBLman.Name = "LBLman"
        '
        'Panel25
        '
        Me.Panel25.Location = New System.Drawing.Point(340, 935)
        Me.Panel25.Size = New System.Drawing.Size(236, 26)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.TabIndex = 116
        Me.Panel25.Controls.Add(Me.RBTstato_man_1)
        Me.Panel25.Controls.Add(Me.RBTstato_man_2)
        Me.Panel25.Controls.Add(Me.RBTstato_man_3)
        '
        'RBTstato_man_1
        '
        Me.RBTstato_man_1.Text = "Buono"
        Me.RBTstato_man_1.UseVisualStyleBackColor = True
        Me.RBTstato_man_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTstato_man_1.Size = New System.Drawing.Size(60, 22)
        Me.RBTstato_man_1.Name = "RBTstato_man_1"
        Me.RBTstato_man_1.TabIndex = 117
        '
        'RBTstato_man_2
        '
        Me.RBTstato_man_2.Text = "Mediocre"
        Me.RBTstato_man_2.UseVisualStyleBackColor = True
        Me.RBTstato_man_2.Location = New System.Drawing.Point(69, 1)
        Me.RBTstato_man_2.Size = New System.Drawing.Size(81, 22)
        Me.RBTstato_man_2.Name = "RBTstato_man_2"
        Me.RBTstato_man_2.TabIndex = 118
        '
        'RBTstato_man_3
        '
        Me.RBTstato_man_3.Text = "Cattivo"
        Me.RBTstato_man_3.UseVisualStyleBackColor = True
        Me.RBTstato_man_3.Location = New System.Drawing.Point(156, 1)
        Me.RBTstato_man_3.Size = New System.Drawing.Size(74, 22)
        Me.RBTstato_man_3.Name = "RBTstato_man_3"
        Me.RBTstato_man_3.TabIndex = 119
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Text = "Proprietà"
        Me.Label31.Location = New System.Drawing.Point(12, 968)
        Me.Label31.Name = "Label31"
        '
        'CKBpubb
        '
        Me.CKBpubb.Text = "Pubblica"
        Me.CKBpubb.UseVisualStyleBackColor = True
        Me.CKBpubb.Location = New System.Drawing.Point(340, 965)
        Me.CKBpubb.Size = New System.Drawing.Size(81, 23)
        Me.CKBpubb.Name = "CKBpubb"
        Me.CKBpubb.TabIndex = 121
        '
        'CKBpriv
        '
        Me.CKBpriv.Text = "Privata"
        Me.CKBpriv.UseVisualStyleBackColor = True
        Me.CKBpriv.Location = New System.Drawing.Point(427, 965)
        Me.CKBpriv.Size = New System.Drawing.Size(74, 23)
        Me.CKBpriv.Name = "CKBpriv"
        Me.CKBpriv.TabIndex = 122
        '
        'LBLmorf
        '
        Me.LBLmorf.AutoSize = True
        Me.LBLmorf.Text = "Morfologia del sito"
        Me.LBLmorf.Location = New System.Drawing.Point(12, 996)
        Me.LBLmorf.Name = "LBLmorf"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(340, 993)
        Me.Panel6.Size = New System.Drawing.Size(531, 26)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.TabIndex = 124
        Me.Panel6.Controls.Add(Me.RBTmorf_1)
        Me.Panel6.Controls.Add(Me.RBTmorf_2)
        Me.Panel6.Controls.Add(Me.RBTmorf_3)
        '
        'RBTmorf_1
        '
        Me.RBTmorf_1.Text = "Pianeggiante"
        Me.RBTmorf_1.UseVisualStyleBackColor = True
        Me.RBTmorf_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTmorf_1.Size = New System.Drawing.Size(110, 22)
        Me.RBTmorf_1.Name = "RBTmorf_1"
        Me.RBTmorf_1.TabIndex = 125
        '
        'RBTmorf_2
        '
        Me.RBTmorf_2.Text = "Su leggero pendio (15°÷30°)"
        Me.RBTmorf_2.UseVisualStyleBackColor = True
        Me.RBTmorf_2.Location = New System.Drawing.Point(119, 1)
        Me.RBTmorf_2.Size = New System.Drawing.Size(218, 22)
        Me.RBTmorf_2.Name = "RBTmorf_2"
        Me.RBTmorf_2.TabIndex = 126
        '
        'RBTmorf_3
        '
        Me.RBTmorf_3.Text = "Su forte pendio (>30°)"
        Me.RBTmorf_3.UseVisualStyleBackColor = True
        Me.RBTmorf_3.Location = New System.Drawing.Point(343, 1)
        Me.RBTmorf_3.Size = New System.Drawing.Size(182, 22)
        Me.RBTmorf_3.Name = "RBTmorf_3"
        Me.RBTmorf_3.TabIndex = 127
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Text = "Ubicazione"
        Me.Label34.Location = New System.Drawing.Point(12, 1026)
        Me.Label34.Name = "Label34"
        '
        'CKBubi_1
        '
        Me.CKBubi_1.Text = "Sotto versante incombente o forte pendio"
        Me.CKBubi_1.UseVisualStyleBackColor = True
        Me.CKBubi_1.Location = New System.Drawing.Point(340, 1023)
        Me.CKBubi_1.Size = New System.Drawing.Size(312, 23)
        Me.CKBubi_1.Name = "CKBubi_1"
        Me.CKBubi_1.TabIndex = 129
        '
        'CKBubi_2
        '
        Me.CKBubi_2.Text = "Sopra versante incombente o cresta"
        Me.CKBubi_2.UseVisualStyleBackColor = True
        Me.CKBubi_2.Location = New System.Drawing.Point(658, 1023)
        Me.CKBubi_2.Size = New System.Drawing.Size(268, 23)
        Me.CKBubi_2.Name = "CKBubi_2"
        Me.CKBubi_2.TabIndex = 130
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Text = "Zona MS (condizione peggiore)"
        Me.Label35.Location = New System.Drawing.Point(12, 1054)
        Me.Label35.Name = "Label35"
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(340, 1051)
        Me.Panel7.Size = New System.Drawing.Size(394, 26)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.TabIndex = 132
        Me.Panel7.Controls.Add(Me.RBTzona_1)
        Me.Panel7.Controls.Add(Me.RBTzona_2)
        Me.Panel7.Controls.Add(Me.RBTzona_3)
        '
        'RBTzona_1
        '
        Me.RBTzona_1.Text = "Stabile"
        Me.RBTzona_1.UseVisualStyleBackColor = True
        Me.RBTzona_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTzona_1.Size = New System.Drawing.Size(74, 22)
        Me.RBTzona_1.Name = "RBTzona_1"
        Me.RBTzona_1.TabIndex = 133
        '
        'RBTzona_2
        '
        Me.RBTzona_2.Text = "Stabile con amplificazioni"
        Me.RBTzona_2.UseVisualStyleBackColor = True
        Me.RBTzona_2.Location = New System.Drawing.Point(83, 1)
        Me.RBTzona_2.Size = New System.Drawing.Size(211, 22)
        Me.RBTzona_2.Name = "RBTzona_2"
        Me.RBTzona_2.TabIndex = 134
        '
        'RBTzona_3
        '
        Me.RBTzona_3.Text = "Instabile"
        Me.RBTzona_3.UseVisualStyleBackColor = True
        Me.RBTzona_3.Location = New System.Drawing.Point(300, 1)
        Me.RBTzona_3.Size = New System.Drawing.Size(88, 22)
        Me.RBTzona_3.Name = "RBTzona_3"
        Me.RBTzona_3.TabIndex = 135
        '
        'LBLtip
        '
        Me.LBLtip.AutoSize = True
        Me.LBLtip.Text = "Tipo instabilità"
        Me.LBLtip.Location = New System.Drawing.Point(12, 1084)
        Me.LBLtip.Name = "LBLtip"
        '
        'CKBinst_1
        '
        Me.CKBinst_1.Enabled = False
        Me.CKBinst_1.Text = "Frana"
        Me.CKBinst_1.UseVisualStyleBackColor = True
        Me.CKBinst_1.Location = New System.Drawing.Point(340, 1081)
        Me.CKBinst_1.Size = New System.Drawing.Size(60, 23)
        Me.CKBinst_1.Name = "CKBinst_1"
        Me.CKBinst_1.TabIndex = 137
        '
        'CKBinst_2
        '
        Me.CKBinst_2.Enabled = False
        Me.CKBinst_2.Text = "Liquefazione"
        Me.CKBinst_2.UseVisualStyleBackColor = True
        Me.CKBinst_2.Location = New System.Drawing.Point(406, 1081)
        Me.CKBinst_2.Size = New System.Drawing.Size(110, 23)
        Me.CKBinst_2.Name = "CKBinst_2"
        Me.CKBinst_2.TabIndex = 138
        '
        'CKBinst_3
        '
        Me.CKBinst_3.Enabled = False
        Me.CKBinst_3.Text = "Faglia attiva e capace"
        Me.CKBinst_3.UseVisualStyleBackColor = True
        Me.CKBinst_3.Location = New System.Drawing.Point(522, 1081)
        Me.CKBinst_3.Size = New System.Drawing.Size(182, 23)
        Me.CKBinst_3.Name = "CKBinst_3"
        Me.CKBinst_3.TabIndex = 139
        '
        'CKBinst_4
        '
        Me.CKBinst_4.Enabled = False
        Me.CKBinst_4.Text = "Cedimenti differenziali"
        Me.CKBinst_4.UseVisualStyleBackColor = True
        Me.CKBinst_4.Location = New System.Drawing.Point(710, 1081)
        Me.CKBinst_4.Size = New System.Drawing.Size(189, 23)
        Me.CKBinst_4.Name = "CKBinst_4"
        Me.CKBinst_4.TabIndex = 140
        '
        'CKBinst_5
        '
        Me.CKBinst_5.Enabled = False
        Me.CKBinst_5.Text = "Cavità sotterranee"
        Me.CKBinst_5.UseVisualStyleBackColor = True
        Me.CKBinst_5.Location = New System.Drawing.Point(340, 1107)
        Me.CKBinst_5.Size = New System.Drawing.Size(153, 23)
        Me.CKBinst_5.Name = "CKBinst_5"
        Me.CKBinst_5.TabIndex = 141
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Text = "Localizzazione frana"
        Me.Label36.Location = New System.Drawing.Point(12, 1164)
        Me.Label36.Name = "Label36"
        '
        'CKBlocal_1
        '
        Me.CKBlocal_1.Text = "Interferente con l'unità"
        Me.CKBlocal_1.UseVisualStyleBackColor = True
        Me.CKBlocal_1.Location = New System.Drawing.Point(340, 1161)
        Me.CKBlocal_1.Size = New System.Drawing.Size(196, 23)
        Me.CKBlocal_1.Name = "CKBlocal_1"
        Me.CKBlocal_1.TabIndex = 143
        '
        'CKBlocal_2
        '
        Me.CKBlocal_2.Text = "A monte"
        Me.CKBlocal_2.UseVisualStyleBackColor = True
        Me.CKBlocal_2.Location = New System.Drawing.Point(542, 1161)
        Me.CKBlocal_2.Size = New System.Drawing.Size(74, 23)
        Me.CKBlocal_2.Name = "CKBlocal_2"
        Me.CKBlocal_2.TabIndex = 144
        '
        'CKBlocal_3
        '
        Me.CKBlocal_3.Text = "A valle"
        Me.CKBlocal_3.UseVisualStyleBackColor = True
        Me.CKBlocal_3.Location = New System.Drawing.Point(622, 1161)
        Me.CKBlocal_3.Size = New System.Drawing.Size(74, 23)
        Me.CKBlocal_3.Name = "CKBlocal_3"
        Me.CKBlocal_3.TabIndex = 145
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Text = "Rischio PAI"
        Me.Label42.Location = New System.Drawing.Point(12, 1192)
        Me.Label42.Name = "Label42"
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(340, 1189)
        Me.Panel8.Size = New System.Drawing.Size(179, 26)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.TabIndex = 147
        Me.Panel8.Controls.Add(Me.RBTr_1)
        Me.Panel8.Controls.Add(Me.RBTr_2)
        Me.Panel8.Controls.Add(Me.RBTr_3)
        Me.Panel8.Controls.Add(Me.RBTr_4)
        '
        'RBTr_1
        '
        Me.RBTr_1.Text = "R1"
        Me.RBTr_1.UseVisualStyleBackColor = True
        Me.RBTr_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTr_1.Size = New System.Drawing.Size(38, 22)
        Me.RBTr_1.Name = "RBTr_1"
        Me.RBTr_1.TabIndex = 148
        '
        'RBTr_2
        '
        Me.RBTr_2.Text = "R2"
        Me.RBTr_2.UseVisualStyleBackColor = True
        Me.RBTr_2.Location = New System.Drawing.Point(47, 1)
        Me.RBTr_2.Size = New System.Drawing.Size(38, 22)
        Me.RBTr_2.Name = "RBTr_2"
        Me.RBTr_2.TabIndex = 149
        '
        'RBTr_3
        '
        Me.RBTr_3.Text = "R3"
        Me.RBTr_3.UseVisualStyleBackColor = True
        Me.RBTr_3.Location = New System.Drawing.Point(91, 1)
        Me.RBTr_3.Size = New System.Drawing.Size(38, 22)
        Me.RBTr_3.Name = "RBTr_3"
        Me.RBTr_3.TabIndex = 150
        '
        'RBTr_4
        '
        Me.RBTr_4.Text = "R4"
        Me.RBTr_4.UseVisualStyleBackColor = True
        Me.RBTr_4.Location = New System.Drawing.Point(135, 1)
        Me.RBTr_4.Size = New System.Drawing.Size(38, 22)
        Me.RBTr_4.Name = "RBTr_4"
        Me.RBTr_4.TabIndex = 151
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Text = "Area alluvionabile"
        Me.Label44.Location = New System.Drawing.Point(12, 1222)
        Me.Label44.Name = "Label44"
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(340, 1219)
        Me.Panel5.Size = New System.Drawing.Size(91, 26)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.TabIndex = 153
        Me.Panel5.Controls.Add(Me.RBTalluvio_sì)
        Me.Panel5.Controls.Add(Me.RBTalluvio_no)
        '
        'RBTalluvio_sì
        '
        Me.RBTalluvio_sì.Text = "Sì"
        Me.RBTalluvio_sì.UseVisualStyleBackColor = True
        Me.RBTalluvio_sì.Location = New System.Drawing.Point(3, 1)
        Me.RBTalluvio_sì.Size = New System.Drawing.Size(38, 22)
        Me.RBTalluvio_sì.Name = "RBTalluvio_sì"
        Me.RBTalluvio_sì.TabIndex = 154
        '
        'RBTalluvio_no
        '
        Me.RBTalluvio_no.Text = "No"
        Me.RBTalluvio_no.UseVisualStyleBackColor = True
        Me.RBTalluvio_no.Location = New System.Drawing.Point(47, 1)
        Me.RBTalluvio_no.Size = New System.Drawing.Size(38, 22)
        Me.RBTalluvio_no.Name = "RBTalluvio_no"
        Me.RBTalluvio_no.TabIndex = 155
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Text = "Uso attuale (codice e descrizione)"
        Me.Label45.Location = New System.Drawing.Point(12, 1252)
        Me.Label45.Name = "Label45"
        '
        'CMBdestin
        '
        Me.CMBdestin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBdestin.FormattingEnabled = True
        Me.CMBdestin.Location = New System.Drawing.Point(340, 1249)
        Me.CMBdestin.Size = New System.Drawing.Size(80, 23)
        Me.CMBdestin.Name = "CMBdestin"
        Me.CMBdestin.TabIndex = 157
        '
        'LBLuso_a
        '
        Me.LBLuso_a.AutoSize = True
        Me.LBLuso_a.Location = New System.Drawing.Point(428, 1252)
        Me.LBLuso_a.Name = "LBLuso_a"
        Me.LBLuso_a.TabIndex = 158
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Text = "Usi presenti e numero di unità d'uso"
        Me.Label47.Location = New System.Drawing.Point(12, 1280)
        Me.Label47.Name = "Label47"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Text = "    Abitativo"
        Me.Label56.Location = New System.Drawing.Point(12, 1308)
        Me.Label56.Name = "Label56"
        '
        'CKBuso_a
        '
        Me.CKBuso_a.Text = "Presente"
        Me.CKBuso_a.UseVisualStyleBackColor = True
        Me.CKBuso_a.Location = New System.Drawing.Point(340, 1305)
        Me.CKBuso_a.Size = New System.Drawing.Size(81, 23)
        Me.CKBuso_a.Name = "CKBuso_a"
        Me.CKBuso_a.TabIndex = 161
        '
        'TXBuso_h
        '
        Me.TXBuso_h.Text = "0"
        Me.TXBuso_h.Enabled = False
        Me.TXBuso_h.Location = New System.Drawing.Point(427, 1305)
        Me.TXBuso_h.Size = New System.Drawing.Size(60, 23)
        Me.TXBuso_h.Name = "TXBuso_h"
        Me.TXBuso_h.TabIndex = 162
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Text = "    Produttivo"
        Me.Label57.Location = New System.Drawing.Point(12, 1336)
        Me.Label57.Name = "Label57"
        '
        'CKBuso_b
        '
        Me.CKBuso_b.Text = "Presente"
        Me.CKBuso_b.UseVisualStyleBackColor = True
        Me.CKBuso_b.Location = New System.Drawing.Point(340, 1333)
        Me.CKBuso_b.Size = New System.Drawing.Size(81, 23)
        Me.CKBuso_b.Name = "CKBuso_b"
        Me.CKBuso_b.TabIndex = 164
        '
        'TXBuso_i
        '
        Me.TXBuso_i.Text = "0"
        Me.TXBuso_i.Enabled = False
        Me.TXBuso_i.Location = New System.Drawing.Point(427, 1333)
        Me.TXBuso_i.Size = New System.Drawing.Size(60, 23)
        Me.TXBuso_i.Name = "TXBuso_i"
        Me.TXBuso_i.TabIndex = 165
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Text = "    Commerciale"
        Me.Label58.Location = New System.Drawing.Point(12, 1364)
        Me.Label58.Name = "Label58"
        '
        'CKBuso_c
        '
        Me.CKBuso_c.Text = "Presente"
        Me.CKBuso_c.UseVisualStyleBackColor = True
        Me.CKBuso_c.Location = New System.Drawing.Point(340, 1361)
        Me.CKBuso_c.Size = New System.Drawing.Size(81, 23)
        Me.CKBuso_c.Name = "CKBuso_c"
        Me.CKBuso_c.TabIndex = 167
        '
        'TXBuso_j
        '
        Me.TXBuso_j.Text = "0"
        Me.TXBuso_j.Enabled = False
        Me.TXBuso_j.Location = New System.Drawing.Point(427, 1361)
        Me.TXBuso_j.Size = New System.Drawing.Size(60, 23)
        Me.TXBuso_j.Name = "TXBuso_j"
        Me.TXBuso_j.TabIndex = 168
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Text = "    Uffici"
        Me.Label59.Location = New System.Drawing.Point(12, 1392)
        Me.Label59.Name = "Label59"
        '
        'CKBuso_d
        '
        Me.CKBuso_d.Text = "Presente"
        Me.CKBuso_d.UseVisualStyleBackColor = True
        Me.CKBuso_d.Location = New System.Drawing.Point(340, 1389)
        Me.CKBuso_d.Size = New System.Drawing.Size(81, 23)
        Me.CKBuso_d.Name = "CKBuso_d"
        Me.CKBuso_d.TabIndex = 170
        '
        'TXBuso_k
        '
        Me.TXBuso_k.Text = "0"
        Me.TXBuso_k.Enabled = False
        Me.TXBuso_k.Location = New System.Drawing.Point(427, 1389)
        Me.TXBuso_k.Size = New System.Drawing.Size(60, 23)
        Me.TXBuso_k.Name = "TXBuso_k"
        Me.TXBuso_k.TabIndex = 171
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Text = "    Servizi pubblici"
        Me.Label60.Location = New System.Drawing.Point(12, 1420)
        Me.Label60.Name = "Label60"
        '
        'CKBuso_e
        '
        Me.CKBuso_e.Text = "Presente"
        Me.CKBuso_e.UseVisualStyleBackColor = True
        Me.CKBuso_e.Location = New System.Drawing.Point(340, 1417)
        Me.CKBuso_e.Size = New System.Drawing.Size(81, 23)
        Me.CKBuso_e.Name = "CKBuso_e"
        Me.CKBuso_e.TabIndex = 173
        '
        'TXBuso_l
        '
        Me.TXBuso_l.Text = "0"
        Me.TXBuso_l.Enabled = False
        Me.TXBuso_l.Location = New System.Drawing.Point(427, 1417)
        Me.TXBuso_l.Size = New System.Drawing.Size(60, 23)
        Me.TXBuso_l.Name = "TXBuso_l"
        Me.TXBuso_l.TabIndex = 174
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Text = "    Deposito"
        Me.Label61.Location = New System.Drawing.Point(12, 1448)
        Me.Label61.Name = "Label61"
        '
        'CKBuso_f
        '
        Me.CKBuso_f.Text = "Presente"
        Me.CKBuso_f.UseVisualStyleBackColor = True
        Me.CKBuso_f.Location = New System.Drawing.Point(340, 1445)
        Me.CKBuso_f.Size = New System.Drawing.Size(81, 23)
        Me.CKBuso_f.Name = "CKBuso_f"
        Me.CKBuso_f.TabIndex = 176
        '
        'TXBuso_m
        '
        Me.TXBuso_m.Text = "0"
        Me.TXBuso_m.Enabled = False
        Me.TXBuso_m.Location = New System.Drawing.Point(427, 1445)
        Me.TXBuso_m.Size = New System.Drawing.Size(60, 23)
        Me.TXBuso_m.Name = "TXBuso_m"
        Me.TXBuso_m.TabIndex = 177
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Text = "    Strategico"
        Me.Label63.Location = New System.Drawing.Point(12, 1476)
        Me.Label63.Name = "Label63"
        '
        'CKBuso_g
        '
        Me.CKBuso_g.Text = "Presente"
        Me.CKBuso_g.UseVisualStyleBackColor = True
        Me.CKBuso_g.Location = New System.Drawing.Point(340, 1473)
        Me.CKBuso_g.Size = New System.Drawing.Size(81, 23)
        Me.CKBuso_g.Name = "CKBuso_g"
        Me.CKBuso_g.TabIndex = 179
        '
        'TXBuso_n
        '
        Me.TXBuso_n.Text = "0"
        Me.TXBuso_n.Enabled = False
        Me.TXBuso_n.Location = New System.Drawing.Point(427, 1473)
        Me.TXBuso_n.Size = New System.Drawing.Size(60, 23)
        Me.TXBuso_n.Name = "TXBuso_n"
        Me.TXBuso_n.TabIndex = 180
        '
        'LBLepo
        '
        Me.LBLepo.AutoSize = True
        Me.LBLepo.Text = "Epoca di costruzione e ristrutturazione"
        Me.LBLepo.Location = New System.Drawing.Point(12, 1504)
        Me.LBLepo.Name = "LBLepo"
        '
        'CKBepoca_1
        '
        Me.CKBepoca_1.Text = "Prima del 1919"
        Me.CKBepoca_1.UseVisualStyleBackColor = True
        Me.CKBepoca_1.Location = New System.Drawing.Point(340, 1501)
        Me.CKBepoca_1.Size = New System.Drawing.Size(124, 23)
        Me.CKBepoca_1.Name = "CKBepoca_1"
        Me.CKBepoca_1.TabIndex = 182
        '
        'CKBepoca_2
        '
        Me.CKBepoca_2.Text = "1919-1945"
        Me.CKBepoca_2.UseVisualStyleBackColor = True
        Me.CKBepoca_2.Location = New System.Drawing.Point(470, 1501)
        Me.CKBepoca_2.Size = New System.Drawing.Size(88, 23)
        Me.CKBepoca_2.Name = "CKBepoca_2"
        Me.CKBepoca_2.TabIndex = 183
        '
        'CKBepoca_3
        '
        Me.CKBepoca_3.Text = "1946-1961"
        Me.CKBepoca_3.UseVisualStyleBackColor = True
        Me.CKBepoca_3.Location = New System.Drawing.Point(564, 1501)
        Me.CKBepoca_3.Size = New System.Drawing.Size(88, 23)
        Me.CKBepoca_3.Name = "CKBepoca_3"
        Me.CKBepoca_3.TabIndex = 184
        '
        'CKBepoca_4
        '
        Me.CKBepoca_4.Text = "1962-1971"
        Me.CKBepoca_4.UseVisualStyleBackColor = True
        Me.CKBepoca_4.Location = New System.Drawing.Point(658, 1501)
        Me.CKBepoca_4.Size = New System.Drawing.Size(88, 23)
        Me.CKBepoca_4.Name = "CKBepoca_4"
        Me.CKBepoca_4.TabIndex = 185
        '
        'CKBepoca_5
        '
        Me.CKBepoca_5.Text = "1972-1981"
        Me.CKBepoca_5.UseVisualStyleBackColor = True
        Me.CKBepoca_5.Location = New System.Drawing.Point(752, 1501)
        Me.CKBepoca_5.Size = New System.Drawing.Size(88, 23)
        Me.CKBepoca_5.Name = "CKBepoca_5"
        Me.CKBepoca_5.TabIndex = 186
        '
        'CKBepoca_6
        '
        Me.CKBepoca_6.Text = "1982-1991"
        Me.CKBepoca_6.UseVisualStyleBackColor = True
        Me.CKBepoca_6.Location = New System.Drawing.Point(846, 1501)
        Me.CKBepoca_6.Size = New System.Drawing.Size(88, 23)
        Me.CKBepoca_6.Name = "CKBepoca_6"
        Me.CKBepoca_6.TabIndex = 187
        '
        'CKBepoca_7
        '
        Me.CKBepoca_7.Text = "1992-2001"
        Me.CKBepoca_7.UseVisualStyleBackColor = True
        Me.CKBepoca_7.Location = New System.Drawing.Point(340, 1527)
        Me.CKBepoca_7.Size = New System.Drawing.Size(88, 23)
        Me.CKBepoca_7.Name = "CKBepoca_7"
        Me.CKBepoca_7.TabIndex = 188
        '
        'CKBepoca_8
        '
        Me.CKBepoca_8.Text = "Dopo il 2001"
        Me.CKBepoca_8.UseVisualStyleBackColor = True
        Me.CKBepoca_8.Location = New System.Drawing.Point(434, 1527)
        Me.CKBepoca_8.Size = New System.Drawing.Size(110, 23)
        Me.CKBepoca_8.Name = "CKBepoca_8"
        Me.CKBepoca_8.TabIndex = 189
        '
        'LBLuti
        '
        Me.LBLuti.AutoSize = True
        Me.LBLuti.Text = "Utilizzo"
        Me.LBLuti.Location = New System.Drawing.Point(12, 1584)
        Me.LBLuti.Name = "LBLuti"
        '
        'Panel15
        '
        Me.Panel15.Location = New System.Drawing.Point(340, 1581)
        Me.Panel15.Size = New System.Drawing.Size(618, 51)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.TabIndex = 191
        Me.Panel15.Controls.Add(Me.RBTutilizz_1)
        Me.Panel15.Controls.Add(Me.RBTutilizz_2)
        Me.Panel15.Controls.Add(Me.RBTutilizz_3)
        Me.Panel15.Controls.Add(Me.RBTutilizz_4)
        Me.Panel15.Controls.Add(Me.RBTutilizz_5)
        Me.Panel15.Controls.Add(Me.RBTutilizz_6)
        Me.Panel15.Controls.Add(Me.RBTutilizz_7)
        '
        'RBTutilizz_1
        '
        Me.RBTutilizz_1.Text = "Oltre il 65%"
        Me.RBTutilizz_1.UseVisualStyleBackColor = True
        Me.RBTutilizz_1.Location = New System.Drawing.Point(3, 1)
        Me.RBTutilizz_1.Size = New System.Drawing.Size(110, 22)
        Me.RBTutilizz_1.Name = "RBTutilizz_1"
        Me.RBTutilizz_1.TabIndex = 192
        '
        'RBTutilizz_2
        '
        Me.RBTutilizz_2.Text = "Dal 30 al 65%"
        Me.RBTutilizz_2.UseVisualStyleBackColor = True
        Me.RBTutilizz_2.Location = New System.Drawing.Point(119, 1)
        Me.RBTutilizz_2.Size = New System.Drawing.Size(117, 22)
        Me.RBTutilizz_2.Name = "RBTutilizz_2"
        Me.RBTutilizz_2.TabIndex = 193
        '
        'RBTutilizz_3
        '
        Me.RBTutilizz_3.Text = "Meno del 30%"
        Me.RBTutilizz_3.UseVisualStyleBackColor = True
        Me.RBTutilizz_3.Location = New System.Drawing.Point(242, 1)
        Me.RBTutilizz_3.Size = New System.Drawing.Size(110, 22)
        Me.RBTutilizz_3.Name = "RBTutilizz_3"
        Me.RBTutilizz_3.TabIndex = 194
        '
        'RBTutilizz_4
        '
        Me.RBTutilizz_4.Text = "Non utilizzata"
        Me.RBTutilizz_4.UseVisualStyleBackColor = True
        Me.RBTutilizz_4.Location = New System.Drawing.Point(358, 1)
        Me.RBTutilizz_4.Size = New System.Drawing.Size(124, 22)
        Me.RBTutilizz_4.Name = "RBTutilizz_4"
        Me.RBTutilizz_4.TabIndex = 195
        '
        'RBTutilizz_5
        '
        Me.RBTutilizz_5.Text = "In costruzione"
        Me.RBTutilizz_5.UseVisualStyleBackColor = True
        Me.RBTutilizz_5.Location = New System.Drawing.Point(488, 1)
        Me.RBTutilizz_5.Size = New System.Drawing.Size(124, 22)
        Me.RBTutilizz_5.Name = "RBTutilizz_5"
        Me.RBTutilizz_5.TabIndex = 196
        '
        'RBTutilizz_6
        '
        Me.RBTutilizz_6.Text = "Non finita"
        Me.RBTutilizz_6.UseVisualStyleBackColor = True
        Me.RBTutilizz_6.Location = New System.Drawing.Point(3, 26)
        Me.RBTutilizz_6.Size = New System.Drawing.Size(96, 22)
        Me.RBTutilizz_6.Name = "RBTutilizz_6"
        Me.RBTutilizz_6.TabIndex = 197
        '
        'RBTutilizz_7
        '
        Me.RBTutilizz_7.Text = "Abbandonata"
        Me.RBTutilizz_7.UseVisualStyleBackColor = True
        Me.RBTutilizz_7.Location = New System.Drawing.Point(105, 26)
        Me.RBTutilizz_7.Size = New System.Drawing.Size(103, 22)
        Me.RBTutilizz_7.Name = "RBTutilizz_7"
        Me.RBTutilizz_7.TabIndex = 198
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Text = "Numero di occupanti"
        Me.Label48.Location = New System.Drawing.Point(12, 1639)
        Me.Label48.Name = "Label48"
        '
        'TXBoccup
        '
        Me.TXBoccup.Text = "0"
        Me.TXBoccup.Location = New System.Drawing.Point(340, 1636)
        Me.TXBoccup.Size = New System.Drawing.Size(60, 23)
        Me.TXBoccup.Name = "TXBoccup"
        Me.TXBoccup.TabIndex = 200
        '
        'BTTsalva
        '
        Me.BTTsalva.Text = "Salva"
        Me.BTTsalva.UseVisualStyleBackColor = True
        Me.BTTsalva.Location = New System.Drawing.Point(340, 1674)
        Me.BTTsalva.Size = New System.Drawing.Size(100, 30)
        Me.BTTsalva.Name = "BTTsalva"
        Me.BTTsalva.TabIndex = 201
        '
        'BTTstampa
        '
        Me.BTTstampa.Enabled = False
        Me.BTTstampa.Text = "Stampa"
        Me.BTTstampa.UseVisualStyleBackColor = True
        Me.BTTstampa.Location = New System.Drawing.Point(450, 1674)
        Me.BTTstampa.Size = New System.Drawing.Size(100, 30)
        Me.BTTstampa.Name = "BTTstampa"
        Me.BTTstampa.TabIndex = 202
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Text = "Chiudi"
        Me.BTTchiudi.UseVisualStyleBackColor = True
        Me.BTTchiudi.Location = New System.Drawing.Point(560, 1674)
        Me.BTTchiudi.Size = New System.Drawing.Size(100, 30)
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.TabIndex = 203
        '
        'TXBid_us
        '
        Me.TXBid_us.Visible = False
        Me.TXBid_us.Location = New System.Drawing.Point(680, 1674)
        Me.TXBid_us.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_us.Name = "TXBid_us"
        Me.TXBid_us.TabIndex = 204
        '
        'TXBid_us_m
        '
        Me.TXBid_us_m.Visible = False
        Me.TXBid_us_m.Location = New System.Drawing.Point(790, 1674)
        Me.TXBid_us_m.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_us_m.Name = "TXBid_us_m"
        Me.TXBid_us_m.TabIndex = 205
        '
        'TXBcheck
        '
        Me.TXBcheck.Visible = False
        Me.TXBcheck.Location = New System.Drawing.Point(900, 1674)
        Me.TXBcheck.Size = New System.Drawing.Size(100, 23)
        Me.TXBcheck.Name = "TXBcheck"
        Me.TXBcheck.TabIndex = 206
        '
        'scheda_US
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 12)
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.TXBcheck)
        Me.Controls.Add(Me.TXBid_us_m)
        Me.Controls.Add(Me.TXBid_us)
        Me.Controls.Add(Me.BTTchiudi)
        Me.Controls.Add(Me.BTTstampa)
        Me.Controls.Add(Me.BTTsalva)
        Me.Controls.Add(Me.TXBoccup)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.LBLuti)
        Me.Controls.Add(Me.CKBepoca_8)
        Me.Controls.Add(Me.CKBepoca_7)
        Me.Controls.Add(Me.CKBepoca_6)
        Me.Controls.Add(Me.CKBepoca_5)
        Me.Controls.Add(Me.CKBepoca_4)
        Me.Controls.Add(Me.CKBepoca_3)
        Me.Controls.Add(Me.CKBepoca_2)
        Me.Controls.Add(Me.CKBepoca_1)
        Me.Controls.Add(Me.LBLepo)
        Me.Controls.Add(Me.TXBuso_n)
        Me.Controls.Add(Me.CKBuso_g)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.TXBuso_m)
        Me.Controls.Add(Me.CKBuso_f)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.TXBuso_l)
        Me.Controls.Add(Me.CKBuso_e)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TXBuso_k)
        Me.Controls.Add(Me.CKBuso_d)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TXBuso_j)
        Me.Controls.Add(Me.CKBuso_c)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TXBuso_i)
        Me.Controls.Add(Me.CKBuso_b)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TXBuso_h)
        Me.Controls.Add(Me.CKBuso_a)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.LBLuso_a)
        Me.Controls.Add(Me.CMBdestin)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.CKBlocal_3)
        Me.Controls.Add(Me.CKBlocal_2)
        Me.Controls.Add(Me.CKBlocal_1)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.CKBinst_5)
        Me.Controls.Add(Me.CKBinst_4)
        Me.Controls.Add(Me.CKBinst_3)
        Me.Controls.Add(Me.CKBinst_2)
        Me.Controls.Add(Me.CKBinst_1)
        Me.Controls.Add(Me.LBLtip)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.CKBubi_2)
        Me.Controls.Add(Me.CKBubi_1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.LBLmorf)
        Me.Controls.Add(Me.CKBpriv)
        Me.Controls.Add(Me.CKBpubb)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.LBLman)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.LBLdan)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.LBLtip_mu)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.LBLstr)
        Me.Controls.Add(Me.TXBsuperf)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TXBaltezza_tot)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.LBLalt)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.LBLint)
        Me.Controls.Add(Me.TXBn_piani)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.LBLspec)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.LBLfro)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LBLpos)
        Me.Controls.Add(Me.TXBcivico)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TXBindirizzo)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TXBid_infra_d)
        Me.Controls.Add(Me.TXBid_infra_c)
        Me.Controls.Add(Me.TXBid_infra_b)
        Me.Controls.Add(Me.TXBid_infra_a)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TXBid_area)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TXBid_unità)
        Me.Controls.Add(Me.Label10)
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
        Me.Name = "scheda_US"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scheda US - Unità strutturale"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBLpos As System.Windows.Forms.Label
    Friend WithEvents RBTisolato_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTisolato_no As System.Windows.Forms.RadioButton
    Friend WithEvents RBTposizio_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTposizio_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTposizio_3 As System.Windows.Forms.RadioButton
    Friend WithEvents LBLfro As System.Windows.Forms.Label
    Friend WithEvents RBTfronte_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTfronte_no As System.Windows.Forms.RadioButton
    Friend WithEvents LBLspec As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RBTspec_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTspec_no As System.Windows.Forms.RadioButton
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RBTspecialis_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTspecialis_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTspecialis_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTspecialis_4 As System.Windows.Forms.RadioButton
    Friend WithEvents CKBinst_5 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RBTalluvio_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTalluvio_no As System.Windows.Forms.RadioButton
    Friend WithEvents CMBdestin As System.Windows.Forms.ComboBox
    Friend WithEvents LBLuso_a As System.Windows.Forms.Label
    Friend WithEvents LBLepo As System.Windows.Forms.Label
    Friend WithEvents CKBepoca_1 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBepoca_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBepoca_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBepoca_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBepoca_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBepoca_6 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBepoca_7 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBepoca_8 As System.Windows.Forms.CheckBox
    Friend WithEvents BTTsalva As System.Windows.Forms.Button
    Friend WithEvents BTTstampa As System.Windows.Forms.Button
    Friend WithEvents TXBid_us As System.Windows.Forms.TextBox
    Friend WithEvents TXBid_us_m As System.Windows.Forms.TextBox
    Friend WithEvents TXBcheck As System.Windows.Forms.TextBox

    Public sSQL1 As String
    Public sfilestr As String
    Public n_interr, alt_piano, volume, strutt_ver, tipo_mur, cordoli, pilastri, pilotis, soprael, danno, stato_man, morfologia, zona, pai, alluvio, utilizz As Integer

End Class
