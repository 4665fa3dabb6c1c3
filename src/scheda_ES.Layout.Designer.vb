Partial Public Class scheda_ES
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTPdata = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CMBregione = New System.Windows.Forms.ComboBox()
        Me.TXBistat1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CMBprovincia = New System.Windows.Forms.ComboBox()
        Me.TXBistat2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CMBcomune = New System.Windows.Forms.ComboBox()
        Me.TXBistat3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CMBlocalità = New System.Windows.Forms.ComboBox()
        Me.TXBistat4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBsezione = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBid_aggreg = New System.Windows.Forms.TextBox()
        Me.TXBid_aggreg_2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXBid_unità = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXBid_area = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXBid_infra_a = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_b = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_c = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_d = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TXBindirizzo = New System.Windows.Forms.TextBox()
        Me.TXBcivico = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXBden = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.RBTisolato_sì = New System.Windows.Forms.RadioButton()
        Me.RBTisolato_no = New System.Windows.Forms.RadioButton()
        Me.LBLpos = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.RBTposizio_1 = New System.Windows.Forms.RadioButton()
        Me.RBTposizio_2 = New System.Windows.Forms.RadioButton()
        Me.RBTposizio_3 = New System.Windows.Forms.RadioButton()
        Me.LBLfro = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.RBTfronte_sì = New System.Windows.Forms.RadioButton()
        Me.RBTfronte_no = New System.Windows.Forms.RadioButton()
        Me.LBLspec = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.RBTspec_sì = New System.Windows.Forms.RadioButton()
        Me.RBTspec_no = New System.Windows.Forms.RadioButton()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.RBTspecialis_1 = New System.Windows.Forms.RadioButton()
        Me.RBTspecialis_2 = New System.Windows.Forms.RadioButton()
        Me.RBTspecialis_3 = New System.Windows.Forms.RadioButton()
        Me.RBTspecialis_4 = New System.Windows.Forms.RadioButton()
        Me.Label126 = New System.Windows.Forms.Label()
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
        Me.Label128 = New System.Windows.Forms.Label()
        Me.TXBaltezza_tot = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.RBTvolume_sì = New System.Windows.Forms.RadioButton()
        Me.RBTvolume_no = New System.Windows.Forms.RadioButton()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.TXBsuperf = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LBLstr = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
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
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.RBTcordoli_sì = New System.Windows.Forms.RadioButton()
        Me.RBTcordoli_no = New System.Windows.Forms.RadioButton()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.RBTpilastri_sì = New System.Windows.Forms.RadioButton()
        Me.RBTpilastri_no = New System.Windows.Forms.RadioButton()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.RBTpilotis_sì = New System.Windows.Forms.RadioButton()
        Me.RBTpilotis_no = New System.Windows.Forms.RadioButton()
        Me.Label136 = New System.Windows.Forms.Label()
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
        Me.Label137 = New System.Windows.Forms.Label()
        Me.CKBpubb = New System.Windows.Forms.CheckBox()
        Me.CKBpriv = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LBLmorf = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RBTmorf_1 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_2 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_3 = New System.Windows.Forms.RadioButton()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.CKBubi_1 = New System.Windows.Forms.CheckBox()
        Me.CKBubi_2 = New System.Windows.Forms.CheckBox()
        Me.LBLzon = New System.Windows.Forms.Label()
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
        Me.Label139 = New System.Windows.Forms.Label()
        Me.CKBlocal_1 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_2 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_3 = New System.Windows.Forms.CheckBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RBTr_1 = New System.Windows.Forms.RadioButton()
        Me.RBTr_2 = New System.Windows.Forms.RadioButton()
        Me.RBTr_3 = New System.Windows.Forms.RadioButton()
        Me.RBTr_4 = New System.Windows.Forms.RadioButton()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.RBTalluvio_sì = New System.Windows.Forms.RadioButton()
        Me.RBTalluvio_no = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LBLfs = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.RBTfun_1 = New System.Windows.Forms.RadioButton()
        Me.TXBfun_1 = New System.Windows.Forms.TextBox()
        Me.RBTfun_2 = New System.Windows.Forms.RadioButton()
        Me.TXBfun_2 = New System.Windows.Forms.TextBox()
        Me.RBTfun_3 = New System.Windows.Forms.RadioButton()
        Me.TXBfun_3 = New System.Windows.Forms.TextBox()
        Me.RBTfun_4 = New System.Windows.Forms.RadioButton()
        Me.TXBfun_4 = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.CKBeme_1 = New System.Windows.Forms.CheckBox()
        Me.CKBeme_2 = New System.Windows.Forms.CheckBox()
        Me.CKBeme_3 = New System.Windows.Forms.CheckBox()
        Me.CKBeme_4 = New System.Windows.Forms.CheckBox()
        Me.CKBeme_5 = New System.Windows.Forms.CheckBox()
        Me.CKBeme_6 = New System.Windows.Forms.CheckBox()
        Me.LBLuso = New System.Windows.Forms.Label()
        Me.CMBuso_1 = New System.Windows.Forms.ComboBox()
        Me.LBLuso_o = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.CMBuso_2 = New System.Windows.Forms.ComboBox()
        Me.LBLuso_a = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.TXBanno_p = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TXBanno_c = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TXBpersone = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.TXBore_g = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TXBore_m = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LBLinterv = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RBTinterv_sì = New System.Windows.Forms.RadioButton()
        Me.RBTinterv_no = New System.Windows.Forms.RadioButton()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.TXBanno_int = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.CKBinterv_1 = New System.Windows.Forms.CheckBox()
        Me.CKBinterv_2 = New System.Windows.Forms.CheckBox()
        Me.CKBinterv_3 = New System.Windows.Forms.CheckBox()
        Me.CKBinterv_4 = New System.Windows.Forms.CheckBox()
        Me.CKBinterv_5 = New System.Windows.Forms.CheckBox()
        Me.CKBinterv_6 = New System.Windows.Forms.CheckBox()
        Me.CKBinterv_7 = New System.Windows.Forms.CheckBox()
        Me.LBLev_1 = New System.Windows.Forms.Label()
        Me.CMBevento_1 = New System.Windows.Forms.ComboBox()
        Me.LBLdat_1 = New System.Windows.Forms.Label()
        Me.TXBdata_a1 = New System.Windows.Forms.TextBox()
        Me.TXBdata_a2 = New System.Windows.Forms.TextBox()
        Me.TXBdata_a3 = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.CMBtipo_1 = New System.Windows.Forms.ComboBox()
        Me.LBLev_2 = New System.Windows.Forms.Label()
        Me.CMBevento_2 = New System.Windows.Forms.ComboBox()
        Me.LBLdat_2 = New System.Windows.Forms.Label()
        Me.TXBdata_b1 = New System.Windows.Forms.TextBox()
        Me.TXBdata_b2 = New System.Windows.Forms.TextBox()
        Me.TXBdata_b3 = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.CMBtipo_2 = New System.Windows.Forms.ComboBox()
        Me.LBLev_3 = New System.Windows.Forms.Label()
        Me.CMBevento_3 = New System.Windows.Forms.ComboBox()
        Me.LBLdat_3 = New System.Windows.Forms.Label()
        Me.TXBdata_c1 = New System.Windows.Forms.TextBox()
        Me.TXBdata_c2 = New System.Windows.Forms.TextBox()
        Me.TXBdata_c3 = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.CMBtipo_3 = New System.Windows.Forms.ComboBox()
        Me.LBLver = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RBTverif_1 = New System.Windows.Forms.RadioButton()
        Me.RBTverif_2 = New System.Windows.Forms.RadioButton()
        Me.RBTverif_3 = New System.Windows.Forms.RadioButton()
        Me.BTTsalva = New System.Windows.Forms.Button()
        Me.BTTstampa = New System.Windows.Forms.Button()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.TXBid_es = New System.Windows.Forms.TextBox()
        Me.TXBid_es_m = New System.Windows.Forms.TextBox()
        Me.TXBcheck = New System.Windows.Forms.TextBox()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel5.SuspendLayout()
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
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label84.Location = New System.Drawing.Point(12, 20)
        Me.Label84.Name = "Label84"
        Me.Label84.TabIndex = 1
        Me.Label84.Text = "IDENTIFICAZIONE DELL'EDIFICIO STRATEGICO"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Data di compilazione della scheda"
        '
        'DTPdata
        '
        Me.DTPdata.CustomFormat = "dd/MM/yyyy"
        Me.DTPdata.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPdata.Location = New System.Drawing.Point(350, 50)
        Me.DTPdata.Name = "DTPdata"
        Me.DTPdata.Size = New System.Drawing.Size(110, 23)
        Me.DTPdata.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(330, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Regione (codice ISTAT)"
        '
        'CMBregione
        '
        Me.CMBregione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBregione.Location = New System.Drawing.Point(350, 80)
        Me.CMBregione.Name = "CMBregione"
        Me.CMBregione.Size = New System.Drawing.Size(220, 23)
        Me.CMBregione.TabIndex = 5
        '
        'TXBistat1
        '
        Me.TXBistat1.Location = New System.Drawing.Point(578, 80)
        Me.TXBistat1.Name = "TXBistat1"
        Me.TXBistat1.Size = New System.Drawing.Size(50, 23)
        Me.TXBistat1.ReadOnly = True
        Me.TXBistat1.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 18)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Provincia (codice ISTAT)"
        '
        'CMBprovincia
        '
        Me.CMBprovincia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBprovincia.Location = New System.Drawing.Point(350, 110)
        Me.CMBprovincia.Name = "CMBprovincia"
        Me.CMBprovincia.Size = New System.Drawing.Size(220, 23)
        Me.CMBprovincia.TabIndex = 8
        '
        'TXBistat2
        '
        Me.TXBistat2.Location = New System.Drawing.Point(578, 110)
        Me.TXBistat2.Name = "TXBistat2"
        Me.TXBistat2.Size = New System.Drawing.Size(50, 23)
        Me.TXBistat2.ReadOnly = True
        Me.TXBistat2.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(330, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Comune (codice ISTAT)"
        '
        'CMBcomune
        '
        Me.CMBcomune.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBcomune.Location = New System.Drawing.Point(350, 140)
        Me.CMBcomune.Name = "CMBcomune"
        Me.CMBcomune.Size = New System.Drawing.Size(220, 23)
        Me.CMBcomune.TabIndex = 11
        '
        'TXBistat3
        '
        Me.TXBistat3.Location = New System.Drawing.Point(578, 140)
        Me.TXBistat3.Name = "TXBistat3"
        Me.TXBistat3.Size = New System.Drawing.Size(50, 23)
        Me.TXBistat3.ReadOnly = True
        Me.TXBistat3.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(330, 18)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Località (codice ISTAT)"
        '
        'CMBlocalità
        '
        Me.CMBlocalità.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBlocalità.Location = New System.Drawing.Point(350, 170)
        Me.CMBlocalità.Name = "CMBlocalità"
        Me.CMBlocalità.Size = New System.Drawing.Size(220, 23)
        Me.CMBlocalità.TabIndex = 14
        '
        'TXBistat4
        '
        Me.TXBistat4.Location = New System.Drawing.Point(578, 170)
        Me.TXBistat4.Name = "TXBistat4"
        Me.TXBistat4.Size = New System.Drawing.Size(60, 23)
        Me.TXBistat4.ReadOnly = True
        Me.TXBistat4.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(330, 18)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Sezione di censimento"
        '
        'TXBsezione
        '
        Me.TXBsezione.Location = New System.Drawing.Point(350, 200)
        Me.TXBsezione.Name = "TXBsezione"
        Me.TXBsezione.Size = New System.Drawing.Size(100, 23)
        Me.TXBsezione.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(330, 18)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Identificativo dell'aggregato (campo 6)"
        '
        'TXBid_aggreg
        '
        Me.TXBid_aggreg.Location = New System.Drawing.Point(350, 230)
        Me.TXBid_aggreg.Name = "TXBid_aggreg"
        Me.TXBid_aggreg.Size = New System.Drawing.Size(110, 23)
        Me.TXBid_aggreg.MaxLength = 10
        Me.TXBid_aggreg.TabIndex = 19
        '
        'TXBid_aggreg_2
        '
        Me.TXBid_aggreg_2.Location = New System.Drawing.Point(468, 230)
        Me.TXBid_aggreg_2.Name = "TXBid_aggreg_2"
        Me.TXBid_aggreg_2.Size = New System.Drawing.Size(30, 23)
        Me.TXBid_aggreg_2.MaxLength = 2
        Me.TXBid_aggreg_2.Text = "00"
        Me.TXBid_aggreg_2.TabIndex = 20
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(330, 18)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Identificativo dell'unità strutturale (campo 7)"
        '
        'TXBid_unità
        '
        Me.TXBid_unità.Location = New System.Drawing.Point(350, 260)
        Me.TXBid_unità.Name = "TXBid_unità"
        Me.TXBid_unità.Size = New System.Drawing.Size(40, 23)
        Me.TXBid_unità.MaxLength = 3
        Me.TXBid_unità.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 293)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(330, 18)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Identificativo dell'area di emergenza"
        '
        'TXBid_area
        '
        Me.TXBid_area.Location = New System.Drawing.Point(350, 290)
        Me.TXBid_area.Name = "TXBid_area"
        Me.TXBid_area.Size = New System.Drawing.Size(110, 23)
        Me.TXBid_area.MaxLength = 10
        Me.TXBid_area.TabIndex = 24
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 323)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(330, 18)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Identificativi delle infrastrutture di accesso"
        '
        'TXBid_infra_a
        '
        Me.TXBid_infra_a.Location = New System.Drawing.Point(350, 320)
        Me.TXBid_infra_a.Name = "TXBid_infra_a"
        Me.TXBid_infra_a.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_a.MaxLength = 10
        Me.TXBid_infra_a.TabIndex = 26
        '
        'TXBid_infra_b
        '
        Me.TXBid_infra_b.Location = New System.Drawing.Point(458, 320)
        Me.TXBid_infra_b.Name = "TXBid_infra_b"
        Me.TXBid_infra_b.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_b.MaxLength = 10
        Me.TXBid_infra_b.Enabled = False
        Me.TXBid_infra_b.TabIndex = 27
        '
        'TXBid_infra_c
        '
        Me.TXBid_infra_c.Location = New System.Drawing.Point(566, 320)
        Me.TXBid_infra_c.Name = "TXBid_infra_c"
        Me.TXBid_infra_c.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_c.MaxLength = 10
        Me.TXBid_infra_c.Enabled = False
        Me.TXBid_infra_c.TabIndex = 28
        '
        'TXBid_infra_d
        '
        Me.TXBid_infra_d.Location = New System.Drawing.Point(674, 320)
        Me.TXBid_infra_d.Name = "TXBid_infra_d"
        Me.TXBid_infra_d.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_infra_d.MaxLength = 10
        Me.TXBid_infra_d.Enabled = False
        Me.TXBid_infra_d.TabIndex = 29
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 353)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(330, 18)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Indirizzo e numero civico"
        '
        'TXBindirizzo
        '
        Me.TXBindirizzo.Location = New System.Drawing.Point(350, 350)
        Me.TXBindirizzo.Name = "TXBindirizzo"
        Me.TXBindirizzo.Size = New System.Drawing.Size(330, 23)
        Me.TXBindirizzo.TabIndex = 31
        '
        'TXBcivico
        '
        Me.TXBcivico.Location = New System.Drawing.Point(688, 350)
        Me.TXBcivico.Name = "TXBcivico"
        Me.TXBcivico.Size = New System.Drawing.Size(60, 23)
        Me.TXBcivico.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 383)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(330, 18)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Denominazione dell'edificio"
        '
        'TXBden
        '
        Me.TXBden.Location = New System.Drawing.Point(350, 380)
        Me.TXBden.Name = "TXBden"
        Me.TXBden.Size = New System.Drawing.Size(400, 23)
        Me.TXBden.TabIndex = 34
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(12, 416)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "DATI DIMENSIONALI E TIPOLOGICI"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(12, 449)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(330, 18)
        Me.Label119.TabIndex = 36
        Me.Label119.Text = "Unità strutturale isolata (campo 13)"
        '
        'RBTisolato_sì
        '
        Me.RBTisolato_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTisolato_sì.Name = "RBTisolato_sì"
        Me.RBTisolato_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTisolato_sì.TabIndex = 37
        Me.RBTisolato_sì.TabStop = True
        Me.RBTisolato_sì.Text = "Sì"
        '
        'RBTisolato_no
        '
        Me.RBTisolato_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTisolato_no.Name = "RBTisolato_no"
        Me.RBTisolato_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTisolato_no.TabIndex = 38
        Me.RBTisolato_no.TabStop = True
        Me.RBTisolato_no.Text = "No"
        '
        'Panel13
        '
        Me.Panel13.Location = New System.Drawing.Point(350, 445)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(640, 26)
        Me.Panel13.TabIndex = 39
        Me.Panel13.Controls.Add(Me.RBTisolato_sì)
        Me.Panel13.Controls.Add(Me.RBTisolato_no)
        '
        'LBLpos
        '
        Me.LBLpos.Location = New System.Drawing.Point(12, 481)
        Me.LBLpos.Name = "LBLpos"
        Me.LBLpos.Size = New System.Drawing.Size(330, 18)
        Me.LBLpos.TabIndex = 40
        Me.LBLpos.Text = "Posizione nell'aggregato"
        '
        'RBTposizio_1
        '
        Me.RBTposizio_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTposizio_1.Name = "RBTposizio_1"
        Me.RBTposizio_1.Size = New System.Drawing.Size(76, 22)
        Me.RBTposizio_1.TabIndex = 41
        Me.RBTposizio_1.TabStop = True
        Me.RBTposizio_1.Text = "Interna"
        '
        'RBTposizio_2
        '
        Me.RBTposizio_2.Location = New System.Drawing.Point(86, 2)
        Me.RBTposizio_2.Name = "RBTposizio_2"
        Me.RBTposizio_2.Size = New System.Drawing.Size(105, 22)
        Me.RBTposizio_2.TabIndex = 42
        Me.RBTposizio_2.TabStop = True
        Me.RBTposizio_2.Text = "D'estremità"
        '
        'RBTposizio_3
        '
        Me.RBTposizio_3.Location = New System.Drawing.Point(197, 2)
        Me.RBTposizio_3.Name = "RBTposizio_3"
        Me.RBTposizio_3.Size = New System.Drawing.Size(83, 22)
        Me.RBTposizio_3.TabIndex = 43
        Me.RBTposizio_3.TabStop = True
        Me.RBTposizio_3.Text = "D'angolo"
        '
        'Panel12
        '
        Me.Panel12.Location = New System.Drawing.Point(350, 477)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(640, 26)
        Me.Panel12.TabIndex = 44
        Me.Panel12.Controls.Add(Me.RBTposizio_1)
        Me.Panel12.Controls.Add(Me.RBTposizio_2)
        Me.Panel12.Controls.Add(Me.RBTposizio_3)
        '
        'LBLfro
        '
        Me.LBLfro.Location = New System.Drawing.Point(12, 513)
        Me.LBLfro.Name = "LBLfro"
        Me.LBLfro.Size = New System.Drawing.Size(330, 18)
        Me.LBLfro.TabIndex = 45
        Me.LBLfro.Text = "Fronte su un'infrastruttura di accesso"
        '
        'RBTfronte_sì
        '
        Me.RBTfronte_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTfronte_sì.Name = "RBTfronte_sì"
        Me.RBTfronte_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTfronte_sì.TabIndex = 46
        Me.RBTfronte_sì.TabStop = True
        Me.RBTfronte_sì.Text = "Sì"
        '
        'RBTfronte_no
        '
        Me.RBTfronte_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTfronte_no.Name = "RBTfronte_no"
        Me.RBTfronte_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTfronte_no.TabIndex = 47
        Me.RBTfronte_no.TabStop = True
        Me.RBTfronte_no.Text = "No"
        '
        'Panel14
        '
        Me.Panel14.Location = New System.Drawing.Point(350, 509)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(640, 26)
        Me.Panel14.TabIndex = 48
        Me.Panel14.Controls.Add(Me.RBTfronte_sì)
        Me.Panel14.Controls.Add(Me.RBTfronte_no)
        '
        'LBLspec
        '
        Me.LBLspec.Location = New System.Drawing.Point(12, 545)
        Me.LBLspec.Name = "LBLspec"
        Me.LBLspec.Size = New System.Drawing.Size(330, 18)
        Me.LBLspec.TabIndex = 49
        Me.LBLspec.Text = "Edificio specialistico"
        '
        'RBTspec_sì
        '
        Me.RBTspec_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTspec_sì.Name = "RBTspec_sì"
        Me.RBTspec_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTspec_sì.TabIndex = 50
        Me.RBTspec_sì.TabStop = True
        Me.RBTspec_sì.Text = "Sì"
        '
        'RBTspec_no
        '
        Me.RBTspec_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTspec_no.Name = "RBTspec_no"
        Me.RBTspec_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTspec_no.TabIndex = 51
        Me.RBTspec_no.TabStop = True
        Me.RBTspec_no.Text = "No"
        '
        'Panel16
        '
        Me.Panel16.Location = New System.Drawing.Point(350, 541)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(640, 26)
        Me.Panel16.TabIndex = 52
        Me.Panel16.Controls.Add(Me.RBTspec_sì)
        Me.Panel16.Controls.Add(Me.RBTspec_no)
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(12, 577)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(330, 18)
        Me.Label125.TabIndex = 53
        Me.Label125.Text = "Tipo di edificio specialistico"
        '
        'RBTspecialis_1
        '
        Me.RBTspecialis_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTspecialis_1.Name = "RBTspecialis_1"
        Me.RBTspecialis_1.Size = New System.Drawing.Size(90, 22)
        Me.RBTspecialis_1.TabIndex = 54
        Me.RBTspecialis_1.TabStop = True
        Me.RBTspecialis_1.Text = "Capannone"
        '
        'RBTspecialis_2
        '
        Me.RBTspecialis_2.Location = New System.Drawing.Point(100, 2)
        Me.RBTspecialis_2.Name = "RBTspecialis_2"
        Me.RBTspecialis_2.Size = New System.Drawing.Size(148, 22)
        Me.RBTspecialis_2.TabIndex = 55
        Me.RBTspecialis_2.TabStop = True
        Me.RBTspecialis_2.Text = "Edificio di culto"
        '
        'RBTspecialis_3
        '
        Me.RBTspecialis_3.Location = New System.Drawing.Point(254, 2)
        Me.RBTspecialis_3.Name = "RBTspecialis_3"
        Me.RBTspecialis_3.Size = New System.Drawing.Size(119, 22)
        Me.RBTspecialis_3.TabIndex = 56
        Me.RBTspecialis_3.TabStop = True
        Me.RBTspecialis_3.Text = "Sala o teatro"
        '
        'RBTspecialis_4
        '
        Me.RBTspecialis_4.Location = New System.Drawing.Point(379, 2)
        Me.RBTspecialis_4.Name = "RBTspecialis_4"
        Me.RBTspecialis_4.Size = New System.Drawing.Size(62, 22)
        Me.RBTspecialis_4.TabIndex = 57
        Me.RBTspecialis_4.TabStop = True
        Me.RBTspecialis_4.Text = "Altro"
        '
        'Panel15
        '
        Me.Panel15.Location = New System.Drawing.Point(350, 573)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(640, 26)
        Me.Panel15.Enabled = False
        Me.Panel15.TabIndex = 58
        Me.Panel15.Controls.Add(Me.RBTspecialis_1)
        Me.Panel15.Controls.Add(Me.RBTspecialis_2)
        Me.Panel15.Controls.Add(Me.RBTspecialis_3)
        Me.Panel15.Controls.Add(Me.RBTspecialis_4)
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(12, 609)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(330, 18)
        Me.Label126.TabIndex = 59
        Me.Label126.Text = "Numero di piani totali (campo 18)"
        '
        'TXBn_piani
        '
        Me.TXBn_piani.Location = New System.Drawing.Point(350, 606)
        Me.TXBn_piani.Name = "TXBn_piani"
        Me.TXBn_piani.Size = New System.Drawing.Size(50, 23)
        Me.TXBn_piani.Text = "0"
        Me.TXBn_piani.MaxLength = 6
        Me.TXBn_piani.TabIndex = 60
        '
        'LBLint
        '
        Me.LBLint.Location = New System.Drawing.Point(12, 639)
        Me.LBLint.Name = "LBLint"
        Me.LBLint.Size = New System.Drawing.Size(330, 18)
        Me.LBLint.TabIndex = 61
        Me.LBLint.Text = "Piani interrati (campo 19)"
        '
        'RBTpiani_in_1
        '
        Me.RBTpiani_in_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTpiani_in_1.Name = "RBTpiani_in_1"
        Me.RBTpiani_in_1.Size = New System.Drawing.Size(76, 22)
        Me.RBTpiani_in_1.TabIndex = 62
        Me.RBTpiani_in_1.TabStop = True
        Me.RBTpiani_in_1.Text = "Nessuno"
        '
        'RBTpiani_in_2
        '
        Me.RBTpiani_in_2.Location = New System.Drawing.Point(86, 2)
        Me.RBTpiani_in_2.Name = "RBTpiani_in_2"
        Me.RBTpiani_in_2.Size = New System.Drawing.Size(33, 22)
        Me.RBTpiani_in_2.TabIndex = 63
        Me.RBTpiani_in_2.TabStop = True
        Me.RBTpiani_in_2.Text = "1"
        '
        'RBTpiani_in_3
        '
        Me.RBTpiani_in_3.Location = New System.Drawing.Point(125, 2)
        Me.RBTpiani_in_3.Name = "RBTpiani_in_3"
        Me.RBTpiani_in_3.Size = New System.Drawing.Size(33, 22)
        Me.RBTpiani_in_3.TabIndex = 64
        Me.RBTpiani_in_3.TabStop = True
        Me.RBTpiani_in_3.Text = "2"
        '
        'RBTpiani_in_4
        '
        Me.RBTpiani_in_4.Location = New System.Drawing.Point(164, 2)
        Me.RBTpiani_in_4.Name = "RBTpiani_in_4"
        Me.RBTpiani_in_4.Size = New System.Drawing.Size(76, 22)
        Me.RBTpiani_in_4.TabIndex = 65
        Me.RBTpiani_in_4.TabStop = True
        Me.RBTpiani_in_4.Text = "3 o più"
        '
        'Panel17
        '
        Me.Panel17.Location = New System.Drawing.Point(350, 635)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(640, 26)
        Me.Panel17.TabIndex = 66
        Me.Panel17.Controls.Add(Me.RBTpiani_in_1)
        Me.Panel17.Controls.Add(Me.RBTpiani_in_2)
        Me.Panel17.Controls.Add(Me.RBTpiani_in_3)
        Me.Panel17.Controls.Add(Me.RBTpiani_in_4)
        '
        'LBLalt
        '
        Me.LBLalt.Location = New System.Drawing.Point(12, 671)
        Me.LBLalt.Name = "LBLalt"
        Me.LBLalt.Size = New System.Drawing.Size(330, 18)
        Me.LBLalt.TabIndex = 67
        Me.LBLalt.Text = "Altezza media di piano"
        '
        'RBTalt_piano_1
        '
        Me.RBTalt_piano_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTalt_piano_1.Name = "RBTalt_piano_1"
        Me.RBTalt_piano_1.Size = New System.Drawing.Size(119, 22)
        Me.RBTalt_piano_1.TabIndex = 68
        Me.RBTalt_piano_1.TabStop = True
        Me.RBTalt_piano_1.Text = "Fino a 2,50 m"
        '
        'RBTalt_piano_2
        '
        Me.RBTalt_piano_2.Location = New System.Drawing.Point(129, 2)
        Me.RBTalt_piano_2.Name = "RBTalt_piano_2"
        Me.RBTalt_piano_2.Size = New System.Drawing.Size(141, 22)
        Me.RBTalt_piano_2.TabIndex = 69
        Me.RBTalt_piano_2.TabStop = True
        Me.RBTalt_piano_2.Text = "Da 2,50 a 3,50 m"
        '
        'RBTalt_piano_3
        '
        Me.RBTalt_piano_3.Location = New System.Drawing.Point(276, 2)
        Me.RBTalt_piano_3.Name = "RBTalt_piano_3"
        Me.RBTalt_piano_3.Size = New System.Drawing.Size(141, 22)
        Me.RBTalt_piano_3.TabIndex = 70
        Me.RBTalt_piano_3.TabStop = True
        Me.RBTalt_piano_3.Text = "Da 3,50 a 5,00 m"
        '
        'RBTalt_piano_4
        '
        Me.RBTalt_piano_4.Location = New System.Drawing.Point(423, 2)
        Me.RBTalt_piano_4.Name = "RBTalt_piano_4"
        Me.RBTalt_piano_4.Size = New System.Drawing.Size(112, 22)
        Me.RBTalt_piano_4.TabIndex = 71
        Me.RBTalt_piano_4.TabStop = True
        Me.RBTalt_piano_4.Text = "Oltre 5,00 m"
        '
        'Panel18
        '
        Me.Panel18.Location = New System.Drawing.Point(350, 667)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(640, 26)
        Me.Panel18.TabIndex = 72
        Me.Panel18.Controls.Add(Me.RBTalt_piano_1)
        Me.Panel18.Controls.Add(Me.RBTalt_piano_2)
        Me.Panel18.Controls.Add(Me.RBTalt_piano_3)
        Me.Panel18.Controls.Add(Me.RBTalt_piano_4)
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(12, 703)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(330, 18)
        Me.Label128.TabIndex = 73
        Me.Label128.Text = "Altezza totale dell'edificio (m)"
        '
        'TXBaltezza_tot
        '
        Me.TXBaltezza_tot.Location = New System.Drawing.Point(350, 700)
        Me.TXBaltezza_tot.Name = "TXBaltezza_tot"
        Me.TXBaltezza_tot.Size = New System.Drawing.Size(50, 23)
        Me.TXBaltezza_tot.Text = "0"
        Me.TXBaltezza_tot.MaxLength = 6
        Me.TXBaltezza_tot.TabIndex = 74
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(12, 733)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(330, 18)
        Me.Label130.TabIndex = 75
        Me.Label130.Text = "Volume unico"
        '
        'RBTvolume_sì
        '
        Me.RBTvolume_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTvolume_sì.Name = "RBTvolume_sì"
        Me.RBTvolume_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTvolume_sì.TabIndex = 76
        Me.RBTvolume_sì.TabStop = True
        Me.RBTvolume_sì.Text = "Sì"
        '
        'RBTvolume_no
        '
        Me.RBTvolume_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTvolume_no.Name = "RBTvolume_no"
        Me.RBTvolume_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTvolume_no.TabIndex = 77
        Me.RBTvolume_no.TabStop = True
        Me.RBTvolume_no.Text = "No"
        '
        'Panel23
        '
        Me.Panel23.Location = New System.Drawing.Point(350, 729)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(640, 26)
        Me.Panel23.TabIndex = 78
        Me.Panel23.Controls.Add(Me.RBTvolume_sì)
        Me.Panel23.Controls.Add(Me.RBTvolume_no)
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(12, 765)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(330, 18)
        Me.Label131.TabIndex = 79
        Me.Label131.Text = "Superficie media di piano (m²)"
        '
        'TXBsuperf
        '
        Me.TXBsuperf.Location = New System.Drawing.Point(350, 762)
        Me.TXBsuperf.Name = "TXBsuperf"
        Me.TXBsuperf.Size = New System.Drawing.Size(60, 23)
        Me.TXBsuperf.Text = "0"
        Me.TXBsuperf.MaxLength = 6
        Me.TXBsuperf.TabIndex = 80
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(12, 798)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 81
        Me.Label15.Text = "STRUTTURA E STATO DELL'EDIFICIO"
        '
        'LBLstr
        '
        Me.LBLstr.Location = New System.Drawing.Point(12, 831)
        Me.LBLstr.Name = "LBLstr"
        Me.LBLstr.Size = New System.Drawing.Size(330, 18)
        Me.LBLstr.TabIndex = 82
        Me.LBLstr.Text = "Struttura verticale"
        '
        'RBTstrutt_1
        '
        Me.RBTstrutt_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTstrutt_1.Name = "RBTstrutt_1"
        Me.RBTstrutt_1.Size = New System.Drawing.Size(83, 22)
        Me.RBTstrutt_1.TabIndex = 83
        Me.RBTstrutt_1.TabStop = True
        Me.RBTstrutt_1.Text = "Non nota"
        '
        'RBTstrutt_2
        '
        Me.RBTstrutt_2.Location = New System.Drawing.Point(93, 2)
        Me.RBTstrutt_2.Name = "RBTstrutt_2"
        Me.RBTstrutt_2.Size = New System.Drawing.Size(126, 22)
        Me.RBTstrutt_2.TabIndex = 84
        Me.RBTstrutt_2.TabStop = True
        Me.RBTstrutt_2.Text = "Cemento armato"
        '
        'RBTstrutt_3
        '
        Me.RBTstrutt_3.Location = New System.Drawing.Point(225, 2)
        Me.RBTstrutt_3.Name = "RBTstrutt_3"
        Me.RBTstrutt_3.Size = New System.Drawing.Size(76, 22)
        Me.RBTstrutt_3.TabIndex = 85
        Me.RBTstrutt_3.TabStop = True
        Me.RBTstrutt_3.Text = "Acciaio"
        '
        'RBTstrutt_4
        '
        Me.RBTstrutt_4.Location = New System.Drawing.Point(307, 2)
        Me.RBTstrutt_4.Name = "RBTstrutt_4"
        Me.RBTstrutt_4.Size = New System.Drawing.Size(83, 22)
        Me.RBTstrutt_4.TabIndex = 86
        Me.RBTstrutt_4.TabStop = True
        Me.RBTstrutt_4.Text = "Muratura"
        '
        'RBTstrutt_5
        '
        Me.RBTstrutt_5.Location = New System.Drawing.Point(396, 2)
        Me.RBTstrutt_5.Name = "RBTstrutt_5"
        Me.RBTstrutt_5.Size = New System.Drawing.Size(62, 22)
        Me.RBTstrutt_5.TabIndex = 87
        Me.RBTstrutt_5.TabStop = True
        Me.RBTstrutt_5.Text = "Mista"
        '
        'RBTstrutt_6
        '
        Me.RBTstrutt_6.Location = New System.Drawing.Point(464, 2)
        Me.RBTstrutt_6.Name = "RBTstrutt_6"
        Me.RBTstrutt_6.Size = New System.Drawing.Size(62, 22)
        Me.RBTstrutt_6.TabIndex = 88
        Me.RBTstrutt_6.TabStop = True
        Me.RBTstrutt_6.Text = "Legno"
        '
        'RBTstrutt_7
        '
        Me.RBTstrutt_7.Location = New System.Drawing.Point(532, 2)
        Me.RBTstrutt_7.Name = "RBTstrutt_7"
        Me.RBTstrutt_7.Size = New System.Drawing.Size(62, 22)
        Me.RBTstrutt_7.TabIndex = 89
        Me.RBTstrutt_7.TabStop = True
        Me.RBTstrutt_7.Text = "Altro"
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(350, 827)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(640, 26)
        Me.Panel5.TabIndex = 90
        Me.Panel5.Controls.Add(Me.RBTstrutt_1)
        Me.Panel5.Controls.Add(Me.RBTstrutt_2)
        Me.Panel5.Controls.Add(Me.RBTstrutt_3)
        Me.Panel5.Controls.Add(Me.RBTstrutt_4)
        Me.Panel5.Controls.Add(Me.RBTstrutt_5)
        Me.Panel5.Controls.Add(Me.RBTstrutt_6)
        Me.Panel5.Controls.Add(Me.RBTstrutt_7)
        '
        'LBLtip_mu
        '
        Me.LBLtip_mu.Location = New System.Drawing.Point(12, 863)
        Me.LBLtip_mu.Name = "LBLtip_mu"
        Me.LBLtip_mu.Size = New System.Drawing.Size(330, 18)
        Me.LBLtip_mu.TabIndex = 91
        Me.LBLtip_mu.Text = "Tipo di muratura"
        '
        'RBTtipo_mur_1
        '
        Me.RBTtipo_mur_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTtipo_mur_1.Name = "RBTtipo_mur_1"
        Me.RBTtipo_mur_1.Size = New System.Drawing.Size(98, 22)
        Me.RBTtipo_mur_1.TabIndex = 92
        Me.RBTtipo_mur_1.TabStop = True
        Me.RBTtipo_mur_1.Text = "Irregolare"
        '
        'RBTtipo_mur_2
        '
        Me.RBTtipo_mur_2.Location = New System.Drawing.Point(108, 2)
        Me.RBTtipo_mur_2.Name = "RBTtipo_mur_2"
        Me.RBTtipo_mur_2.Size = New System.Drawing.Size(83, 22)
        Me.RBTtipo_mur_2.TabIndex = 93
        Me.RBTtipo_mur_2.TabStop = True
        Me.RBTtipo_mur_2.Text = "Regolare"
        '
        'RBTtipo_mur_3
        '
        Me.RBTtipo_mur_3.Location = New System.Drawing.Point(197, 2)
        Me.RBTtipo_mur_3.Name = "RBTtipo_mur_3"
        Me.RBTtipo_mur_3.Size = New System.Drawing.Size(83, 22)
        Me.RBTtipo_mur_3.TabIndex = 94
        Me.RBTtipo_mur_3.TabStop = True
        Me.RBTtipo_mur_3.Text = "Non nota"
        '
        'Panel20
        '
        Me.Panel20.Location = New System.Drawing.Point(350, 859)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(640, 26)
        Me.Panel20.Enabled = False
        Me.Panel20.TabIndex = 95
        Me.Panel20.Controls.Add(Me.RBTtipo_mur_1)
        Me.Panel20.Controls.Add(Me.RBTtipo_mur_2)
        Me.Panel20.Controls.Add(Me.RBTtipo_mur_3)
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(12, 895)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(330, 18)
        Me.Label132.TabIndex = 96
        Me.Label132.Text = "Cordoli o catene"
        '
        'RBTcordoli_sì
        '
        Me.RBTcordoli_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTcordoli_sì.Name = "RBTcordoli_sì"
        Me.RBTcordoli_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTcordoli_sì.TabIndex = 97
        Me.RBTcordoli_sì.TabStop = True
        Me.RBTcordoli_sì.Text = "Sì"
        '
        'RBTcordoli_no
        '
        Me.RBTcordoli_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTcordoli_no.Name = "RBTcordoli_no"
        Me.RBTcordoli_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTcordoli_no.TabIndex = 98
        Me.RBTcordoli_no.TabStop = True
        Me.RBTcordoli_no.Text = "No"
        '
        'Panel19
        '
        Me.Panel19.Location = New System.Drawing.Point(350, 891)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(640, 26)
        Me.Panel19.TabIndex = 99
        Me.Panel19.Controls.Add(Me.RBTcordoli_sì)
        Me.Panel19.Controls.Add(Me.RBTcordoli_no)
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(12, 927)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(330, 18)
        Me.Label134.TabIndex = 100
        Me.Label134.Text = "Pilastri isolati"
        '
        'RBTpilastri_sì
        '
        Me.RBTpilastri_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTpilastri_sì.Name = "RBTpilastri_sì"
        Me.RBTpilastri_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTpilastri_sì.TabIndex = 101
        Me.RBTpilastri_sì.TabStop = True
        Me.RBTpilastri_sì.Text = "Sì"
        '
        'RBTpilastri_no
        '
        Me.RBTpilastri_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTpilastri_no.Name = "RBTpilastri_no"
        Me.RBTpilastri_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTpilastri_no.TabIndex = 102
        Me.RBTpilastri_no.TabStop = True
        Me.RBTpilastri_no.Text = "No"
        '
        'Panel22
        '
        Me.Panel22.Location = New System.Drawing.Point(350, 923)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(640, 26)
        Me.Panel22.TabIndex = 103
        Me.Panel22.Controls.Add(Me.RBTpilastri_sì)
        Me.Panel22.Controls.Add(Me.RBTpilastri_no)
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(12, 959)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(330, 18)
        Me.Label135.TabIndex = 104
        Me.Label135.Text = "Piano su pilotis"
        '
        'RBTpilotis_sì
        '
        Me.RBTpilotis_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTpilotis_sì.Name = "RBTpilotis_sì"
        Me.RBTpilotis_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTpilotis_sì.TabIndex = 105
        Me.RBTpilotis_sì.TabStop = True
        Me.RBTpilotis_sì.Text = "Sì"
        '
        'RBTpilotis_no
        '
        Me.RBTpilotis_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTpilotis_no.Name = "RBTpilotis_no"
        Me.RBTpilotis_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTpilotis_no.TabIndex = 106
        Me.RBTpilotis_no.TabStop = True
        Me.RBTpilotis_no.Text = "No"
        '
        'Panel21
        '
        Me.Panel21.Location = New System.Drawing.Point(350, 955)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(640, 26)
        Me.Panel21.TabIndex = 107
        Me.Panel21.Controls.Add(Me.RBTpilotis_sì)
        Me.Panel21.Controls.Add(Me.RBTpilotis_no)
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(12, 991)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(330, 18)
        Me.Label136.TabIndex = 108
        Me.Label136.Text = "Sopraelevazione"
        '
        'RBTsoprael_sì
        '
        Me.RBTsoprael_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTsoprael_sì.Name = "RBTsoprael_sì"
        Me.RBTsoprael_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTsoprael_sì.TabIndex = 109
        Me.RBTsoprael_sì.TabStop = True
        Me.RBTsoprael_sì.Text = "Sì"
        '
        'RBTsoprael_no
        '
        Me.RBTsoprael_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTsoprael_no.Name = "RBTsoprael_no"
        Me.RBTsoprael_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTsoprael_no.TabIndex = 110
        Me.RBTsoprael_no.TabStop = True
        Me.RBTsoprael_no.Text = "No"
        '
        'Panel24
        '
        Me.Panel24.Location = New System.Drawing.Point(350, 987)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(640, 26)
        Me.Panel24.TabIndex = 111
        Me.Panel24.Controls.Add(Me.RBTsoprael_sì)
        Me.Panel24.Controls.Add(Me.RBTsoprael_no)
        '
        'LBLdan
        '
        Me.LBLdan.Location = New System.Drawing.Point(12, 1023)
        Me.LBLdan.Name = "LBLdan"
        Me.LBLdan.Size = New System.Drawing.Size(330, 18)
        Me.LBLdan.TabIndex = 112
        Me.LBLdan.Text = "Danno subito"
        '
        'RBTdanno_1
        '
        Me.RBTdanno_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTdanno_1.Name = "RBTdanno_1"
        Me.RBTdanno_1.Size = New System.Drawing.Size(76, 22)
        Me.RBTdanno_1.TabIndex = 113
        Me.RBTdanno_1.TabStop = True
        Me.RBTdanno_1.Text = "Nessuno"
        '
        'RBTdanno_2
        '
        Me.RBTdanno_2.Location = New System.Drawing.Point(86, 2)
        Me.RBTdanno_2.Name = "RBTdanno_2"
        Me.RBTdanno_2.Size = New System.Drawing.Size(76, 22)
        Me.RBTdanno_2.TabIndex = 114
        Me.RBTdanno_2.TabStop = True
        Me.RBTdanno_2.Text = "Leggero"
        '
        'RBTdanno_3
        '
        Me.RBTdanno_3.Location = New System.Drawing.Point(168, 2)
        Me.RBTdanno_3.Name = "RBTdanno_3"
        Me.RBTdanno_3.Size = New System.Drawing.Size(105, 22)
        Me.RBTdanno_3.TabIndex = 115
        Me.RBTdanno_3.TabStop = True
        Me.RBTdanno_3.Text = "Medio-grave"
        '
        'RBTdanno_4
        '
        Me.RBTdanno_4.Location = New System.Drawing.Point(279, 2)
        Me.RBTdanno_4.Name = "RBTdanno_4"
        Me.RBTdanno_4.Size = New System.Drawing.Size(98, 22)
        Me.RBTdanno_4.TabIndex = 116
        Me.RBTdanno_4.TabStop = True
        Me.RBTdanno_4.Text = "Gravissimo"
        '
        'Panel26
        '
        Me.Panel26.Location = New System.Drawing.Point(350, 1019)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(640, 26)
        Me.Panel26.TabIndex = 117
        Me.Panel26.Controls.Add(Me.RBTdanno_1)
        Me.Panel26.Controls.Add(Me.RBTdanno_2)
        Me.Panel26.Controls.Add(Me.RBTdanno_3)
        Me.Panel26.Controls.Add(Me.RBTdanno_4)
        '
        'LBLman
        '
        Me.LBLman.Location = New System.Drawing.Point(12, 1055)
        Me.LBLman.Name = "LBLman"
        Me.LBLman.Size = New System.Drawing.Size(330, 18)
        Me.LBLman.TabIndex = 118
        Me.LBLman.Text = "Stato di manutenzione"
        '
        'RBTstato_man_1
        '
        Me.RBTstato_man_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTstato_man_1.Name = "RBTstato_man_1"
        Me.RBTstato_man_1.Size = New System.Drawing.Size(62, 22)
        Me.RBTstato_man_1.TabIndex = 119
        Me.RBTstato_man_1.TabStop = True
        Me.RBTstato_man_1.Text = "Buono"
        '
        'RBTstato_man_2
        '
        Me.RBTstato_man_2.Location = New System.Drawing.Point(72, 2)
        Me.RBTstato_man_2.Name = "RBTstato_man_2"
        Me.RBTstato_man_2.Size = New System.Drawing.Size(83, 22)
        Me.RBTstato_man_2.TabIndex = 120
        Me.RBTstato_man_2.TabStop = True
        Me.RBTstato_man_2.Text = "Mediocre"
        '
        'RBTstato_man_3
        '
        Me.RBTstato_man_3.Location = New System.Drawing.Point(161, 2)
        Me.RBTstato_man_3.Name = "RBTstato_man_3"
        Me.RBTstato_man_3.Size = New System.Drawing.Size(76, 22)
        Me.RBTstato_man_3.TabIndex = 121
        Me.RBTstato_man_3.TabStop = True
        Me.RBTstato_man_3.Text = "Cattivo"
        '
        'Panel25
        '
        Me.Panel25.Location = New System.Drawing.Point(350, 1051)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(640, 26)
        Me.Panel25.TabIndex = 122
        Me.Panel25.Controls.Add(Me.RBTstato_man_1)
        Me.Panel25.Controls.Add(Me.RBTstato_man_2)
        Me.Panel25.Controls.Add(Me.RBTstato_man_3)
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(12, 1087)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(330, 18)
        Me.Label137.TabIndex = 123
        Me.Label137.Text = "Proprietà"
        '
        'CKBpubb
        '
        Me.CKBpubb.Location = New System.Drawing.Point(350, 1085)
        Me.CKBpubb.Name = "CKBpubb"
        Me.CKBpubb.Size = New System.Drawing.Size(83, 22)
        Me.CKBpubb.TabIndex = 124
        Me.CKBpubb.Text = "Pubblica"
        '
        'CKBpriv
        '
        Me.CKBpriv.Location = New System.Drawing.Point(439, 1085)
        Me.CKBpriv.Name = "CKBpriv"
        Me.CKBpriv.Size = New System.Drawing.Size(76, 22)
        Me.CKBpriv.TabIndex = 125
        Me.CKBpriv.Text = "Privata"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(12, 1120)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 126
        Me.Label16.Text = "SITO"
        '
        'LBLmorf
        '
        Me.LBLmorf.Location = New System.Drawing.Point(12, 1153)
        Me.LBLmorf.Name = "LBLmorf"
        Me.LBLmorf.Size = New System.Drawing.Size(330, 18)
        Me.LBLmorf.TabIndex = 127
        Me.LBLmorf.Text = "Morfologia del sito"
        '
        'RBTmorf_1
        '
        Me.RBTmorf_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTmorf_1.Name = "RBTmorf_1"
        Me.RBTmorf_1.Size = New System.Drawing.Size(184, 22)
        Me.RBTmorf_1.TabIndex = 128
        Me.RBTmorf_1.TabStop = True
        Me.RBTmorf_1.Text = "Pianura o pendio lieve"
        '
        'RBTmorf_2
        '
        Me.RBTmorf_2.Location = New System.Drawing.Point(194, 2)
        Me.RBTmorf_2.Name = "RBTmorf_2"
        Me.RBTmorf_2.Size = New System.Drawing.Size(112, 22)
        Me.RBTmorf_2.TabIndex = 129
        Me.RBTmorf_2.TabStop = True
        Me.RBTmorf_2.Text = "Pendio forte"
        '
        'RBTmorf_3
        '
        Me.RBTmorf_3.Location = New System.Drawing.Point(312, 2)
        Me.RBTmorf_3.Name = "RBTmorf_3"
        Me.RBTmorf_3.Size = New System.Drawing.Size(69, 22)
        Me.RBTmorf_3.TabIndex = 130
        Me.RBTmorf_3.TabStop = True
        Me.RBTmorf_3.Text = "Cresta"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(350, 1149)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(640, 26)
        Me.Panel6.TabIndex = 131
        Me.Panel6.Controls.Add(Me.RBTmorf_1)
        Me.Panel6.Controls.Add(Me.RBTmorf_2)
        Me.Panel6.Controls.Add(Me.RBTmorf_3)
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(12, 1185)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(330, 18)
        Me.Label138.TabIndex = 132
        Me.Label138.Text = "Ubicazione rispetto ai versanti"
        '
        'CKBubi_1
        '
        Me.CKBubi_1.Location = New System.Drawing.Point(350, 1183)
        Me.CKBubi_1.Name = "CKBubi_1"
        Me.CKBubi_1.Size = New System.Drawing.Size(191, 22)
        Me.CKBubi_1.TabIndex = 133
        Me.CKBubi_1.Text = "Al piede di un versante"
        '
        'CKBubi_2
        '
        Me.CKBubi_2.Location = New System.Drawing.Point(547, 1183)
        Me.CKBubi_2.Name = "CKBubi_2"
        Me.CKBubi_2.Size = New System.Drawing.Size(177, 22)
        Me.CKBubi_2.TabIndex = 134
        Me.CKBubi_2.Text = "In cima a un versante"
        '
        'LBLzon
        '
        Me.LBLzon.Location = New System.Drawing.Point(12, 1215)
        Me.LBLzon.Name = "LBLzon"
        Me.LBLzon.Size = New System.Drawing.Size(330, 18)
        Me.LBLzon.TabIndex = 135
        Me.LBLzon.Text = "Zona di microzonazione sismica"
        '
        'RBTzona_1
        '
        Me.RBTzona_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTzona_1.Name = "RBTzona_1"
        Me.RBTzona_1.Size = New System.Drawing.Size(76, 22)
        Me.RBTzona_1.TabIndex = 136
        Me.RBTzona_1.TabStop = True
        Me.RBTzona_1.Text = "Stabile"
        '
        'RBTzona_2
        '
        Me.RBTzona_2.Location = New System.Drawing.Point(86, 2)
        Me.RBTzona_2.Name = "RBTzona_2"
        Me.RBTzona_2.Size = New System.Drawing.Size(213, 22)
        Me.RBTzona_2.TabIndex = 137
        Me.RBTzona_2.TabStop = True
        Me.RBTzona_2.Text = "Stabile con amplificazione"
        '
        'RBTzona_3
        '
        Me.RBTzona_3.Location = New System.Drawing.Point(305, 2)
        Me.RBTzona_3.Name = "RBTzona_3"
        Me.RBTzona_3.Size = New System.Drawing.Size(90, 22)
        Me.RBTzona_3.TabIndex = 138
        Me.RBTzona_3.TabStop = True
        Me.RBTzona_3.Text = "Instabile"
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(350, 1211)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(640, 26)
        Me.Panel7.TabIndex = 139
        Me.Panel7.Controls.Add(Me.RBTzona_1)
        Me.Panel7.Controls.Add(Me.RBTzona_2)
        Me.Panel7.Controls.Add(Me.RBTzona_3)
        '
        'LBLtip
        '
        Me.LBLtip.Location = New System.Drawing.Point(12, 1247)
        Me.LBLtip.Name = "LBLtip"
        Me.LBLtip.Size = New System.Drawing.Size(330, 18)
        Me.LBLtip.TabIndex = 140
        Me.LBLtip.Text = "Tipo di instabilità (solo zona instabile)"
        '
        'CKBinst_1
        '
        Me.CKBinst_1.Location = New System.Drawing.Point(350, 1245)
        Me.CKBinst_1.Name = "CKBinst_1"
        Me.CKBinst_1.Size = New System.Drawing.Size(62, 22)
        Me.CKBinst_1.Enabled = False
        Me.CKBinst_1.TabIndex = 141
        Me.CKBinst_1.Text = "Frana"
        '
        'CKBinst_2
        '
        Me.CKBinst_2.Location = New System.Drawing.Point(418, 1245)
        Me.CKBinst_2.Name = "CKBinst_2"
        Me.CKBinst_2.Size = New System.Drawing.Size(112, 22)
        Me.CKBinst_2.Enabled = False
        Me.CKBinst_2.TabIndex = 142
        Me.CKBinst_2.Text = "Liquefazione"
        '
        'CKBinst_3
        '
        Me.CKBinst_3.Location = New System.Drawing.Point(536, 1245)
        Me.CKBinst_3.Name = "CKBinst_3"
        Me.CKBinst_3.Size = New System.Drawing.Size(69, 22)
        Me.CKBinst_3.Enabled = False
        Me.CKBinst_3.TabIndex = 143
        Me.CKBinst_3.Text = "Faglia"
        '
        'CKBinst_4
        '
        Me.CKBinst_4.Location = New System.Drawing.Point(611, 1245)
        Me.CKBinst_4.Name = "CKBinst_4"
        Me.CKBinst_4.Size = New System.Drawing.Size(90, 22)
        Me.CKBinst_4.Enabled = False
        Me.CKBinst_4.TabIndex = 144
        Me.CKBinst_4.Text = "Cedimenti"
        '
        'CKBinst_5
        '
        Me.CKBinst_5.Location = New System.Drawing.Point(707, 1245)
        Me.CKBinst_5.Name = "CKBinst_5"
        Me.CKBinst_5.Size = New System.Drawing.Size(69, 22)
        Me.CKBinst_5.Enabled = False
        Me.CKBinst_5.TabIndex = 145
        Me.CKBinst_5.Text = "Cavità"
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(12, 1277)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(330, 18)
        Me.Label139.TabIndex = 146
        Me.Label139.Text = "Posizione rispetto a una frana"
        '
        'CKBlocal_1
        '
        Me.CKBlocal_1.Location = New System.Drawing.Point(350, 1275)
        Me.CKBlocal_1.Name = "CKBlocal_1"
        Me.CKBlocal_1.Size = New System.Drawing.Size(105, 22)
        Me.CKBlocal_1.TabIndex = 147
        Me.CKBlocal_1.Text = "Sulla frana"
        '
        'CKBlocal_2
        '
        Me.CKBlocal_2.Location = New System.Drawing.Point(461, 1275)
        Me.CKBlocal_2.Name = "CKBlocal_2"
        Me.CKBlocal_2.Size = New System.Drawing.Size(76, 22)
        Me.CKBlocal_2.TabIndex = 148
        Me.CKBlocal_2.Text = "A monte"
        '
        'CKBlocal_3
        '
        Me.CKBlocal_3.Location = New System.Drawing.Point(543, 1275)
        Me.CKBlocal_3.Name = "CKBlocal_3"
        Me.CKBlocal_3.Size = New System.Drawing.Size(76, 22)
        Me.CKBlocal_3.TabIndex = 149
        Me.CKBlocal_3.Text = "A valle"
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(12, 1307)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(330, 18)
        Me.Label140.TabIndex = 150
        Me.Label140.Text = "Classe di rischio frana (PAI)"
        '
        'RBTr_1
        '
        Me.RBTr_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTr_1.Name = "RBTr_1"
        Me.RBTr_1.Size = New System.Drawing.Size(40, 22)
        Me.RBTr_1.TabIndex = 151
        Me.RBTr_1.TabStop = True
        Me.RBTr_1.Text = "R1"
        '
        'RBTr_2
        '
        Me.RBTr_2.Location = New System.Drawing.Point(50, 2)
        Me.RBTr_2.Name = "RBTr_2"
        Me.RBTr_2.Size = New System.Drawing.Size(40, 22)
        Me.RBTr_2.TabIndex = 152
        Me.RBTr_2.TabStop = True
        Me.RBTr_2.Text = "R2"
        '
        'RBTr_3
        '
        Me.RBTr_3.Location = New System.Drawing.Point(96, 2)
        Me.RBTr_3.Name = "RBTr_3"
        Me.RBTr_3.Size = New System.Drawing.Size(40, 22)
        Me.RBTr_3.TabIndex = 153
        Me.RBTr_3.TabStop = True
        Me.RBTr_3.Text = "R3"
        '
        'RBTr_4
        '
        Me.RBTr_4.Location = New System.Drawing.Point(142, 2)
        Me.RBTr_4.Name = "RBTr_4"
        Me.RBTr_4.Size = New System.Drawing.Size(40, 22)
        Me.RBTr_4.TabIndex = 154
        Me.RBTr_4.TabStop = True
        Me.RBTr_4.Text = "R4"
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(350, 1303)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(640, 26)
        Me.Panel8.TabIndex = 155
        Me.Panel8.Controls.Add(Me.RBTr_1)
        Me.Panel8.Controls.Add(Me.RBTr_2)
        Me.Panel8.Controls.Add(Me.RBTr_3)
        Me.Panel8.Controls.Add(Me.RBTr_4)
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(12, 1339)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(330, 18)
        Me.Label141.TabIndex = 156
        Me.Label141.Text = "Area a rischio di alluvione"
        '
        'RBTalluvio_sì
        '
        Me.RBTalluvio_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTalluvio_sì.Name = "RBTalluvio_sì"
        Me.RBTalluvio_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTalluvio_sì.TabIndex = 157
        Me.RBTalluvio_sì.TabStop = True
        Me.RBTalluvio_sì.Text = "Sì"
        '
        'RBTalluvio_no
        '
        Me.RBTalluvio_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTalluvio_no.Name = "RBTalluvio_no"
        Me.RBTalluvio_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTalluvio_no.TabIndex = 158
        Me.RBTalluvio_no.TabStop = True
        Me.RBTalluvio_no.Text = "No"
        '
        'Panel28
        '
        Me.Panel28.Location = New System.Drawing.Point(350, 1335)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(640, 26)
        Me.Panel28.TabIndex = 159
        Me.Panel28.Controls.Add(Me.RBTalluvio_sì)
        Me.Panel28.Controls.Add(Me.RBTalluvio_no)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(12, 1374)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 160
        Me.Label17.Text = "FUNZIONE E USO"
        '
        'LBLfs
        '
        Me.LBLfs.Location = New System.Drawing.Point(12, 1407)
        Me.LBLfs.Name = "LBLfs"
        Me.LBLfs.Size = New System.Drawing.Size(330, 18)
        Me.LBLfs.TabIndex = 161
        Me.LBLfs.Text = "Funzione strategica (campo 48)"
        '
        'RBTfun_1
        '
        Me.RBTfun_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTfun_1.Name = "RBTfun_1"
        Me.RBTfun_1.Size = New System.Drawing.Size(119, 22)
        Me.RBTfun_1.TabIndex = 162
        Me.RBTfun_1.TabStop = True
        Me.RBTfun_1.Text = "Coordinamento"
        '
        'TXBfun_1
        '
        Me.TXBfun_1.Enabled = False
        Me.TXBfun_1.Location = New System.Drawing.Point(123, 1)
        Me.TXBfun_1.MaxLength = 3
        Me.TXBfun_1.Name = "TXBfun_1"
        Me.TXBfun_1.ReadOnly = True
        Me.TXBfun_1.Size = New System.Drawing.Size(40, 23)
        Me.TXBfun_1.TabIndex = 163
        Me.TXBfun_1.Text = "001"
        '
        'RBTfun_2
        '
        Me.RBTfun_2.Location = New System.Drawing.Point(175, 2)
        Me.RBTfun_2.Name = "RBTfun_2"
        Me.RBTfun_2.Size = New System.Drawing.Size(69, 22)
        Me.RBTfun_2.TabIndex = 164
        Me.RBTfun_2.TabStop = True
        Me.RBTfun_2.Text = "Sanità"
        '
        'TXBfun_2
        '
        Me.TXBfun_2.Enabled = False
        Me.TXBfun_2.Location = New System.Drawing.Point(244, 1)
        Me.TXBfun_2.MaxLength = 3
        Me.TXBfun_2.Name = "TXBfun_2"
        Me.TXBfun_2.ReadOnly = True
        Me.TXBfun_2.Size = New System.Drawing.Size(40, 23)
        Me.TXBfun_2.TabIndex = 165
        Me.TXBfun_2.Text = "002"
        '
        'RBTfun_3
        '
        Me.RBTfun_3.Location = New System.Drawing.Point(296, 2)
        Me.RBTfun_3.Name = "RBTfun_3"
        Me.RBTfun_3.Size = New System.Drawing.Size(83, 22)
        Me.RBTfun_3.TabIndex = 166
        Me.RBTfun_3.TabStop = True
        Me.RBTfun_3.Text = "Soccorso"
        '
        'TXBfun_3
        '
        Me.TXBfun_3.Enabled = False
        Me.TXBfun_3.Location = New System.Drawing.Point(379, 1)
        Me.TXBfun_3.MaxLength = 3
        Me.TXBfun_3.Name = "TXBfun_3"
        Me.TXBfun_3.ReadOnly = True
        Me.TXBfun_3.Size = New System.Drawing.Size(40, 23)
        Me.TXBfun_3.TabIndex = 167
        Me.TXBfun_3.Text = "003"
        '
        'RBTfun_4
        '
        Me.RBTfun_4.Location = New System.Drawing.Point(431, 2)
        Me.RBTfun_4.Name = "RBTfun_4"
        Me.RBTfun_4.Size = New System.Drawing.Size(62, 22)
        Me.RBTfun_4.TabIndex = 168
        Me.RBTfun_4.TabStop = True
        Me.RBTfun_4.Text = "Altra"
        '
        'TXBfun_4
        '
        Me.TXBfun_4.Enabled = False
        Me.TXBfun_4.Location = New System.Drawing.Point(493, 1)
        Me.TXBfun_4.MaxLength = 3
        Me.TXBfun_4.Name = "TXBfun_4"
        Me.TXBfun_4.Size = New System.Drawing.Size(40, 23)
        Me.TXBfun_4.TabIndex = 169
        '
        'Panel29
        '
        Me.Panel29.Location = New System.Drawing.Point(350, 1403)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(640, 26)
        Me.Panel29.TabIndex = 170
        Me.Panel29.Controls.Add(Me.RBTfun_1)
        Me.Panel29.Controls.Add(Me.TXBfun_1)
        Me.Panel29.Controls.Add(Me.RBTfun_2)
        Me.Panel29.Controls.Add(Me.TXBfun_2)
        Me.Panel29.Controls.Add(Me.RBTfun_3)
        Me.Panel29.Controls.Add(Me.TXBfun_3)
        Me.Panel29.Controls.Add(Me.RBTfun_4)
        Me.Panel29.Controls.Add(Me.TXBfun_4)
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(12, 1437)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(330, 18)
        Me.Label142.TabIndex = 171
        Me.Label142.Text = "Funzioni per l'emergenza"
        '
        'CKBeme_1
        '
        Me.CKBeme_1.Location = New System.Drawing.Point(350, 1435)
        Me.CKBeme_1.Name = "CKBeme_1"
        Me.CKBeme_1.Size = New System.Drawing.Size(119, 22)
        Me.CKBeme_1.TabIndex = 172
        Me.CKBeme_1.Text = "Coordinamento"
        '
        'CKBeme_2
        '
        Me.CKBeme_2.Location = New System.Drawing.Point(475, 1435)
        Me.CKBeme_2.Name = "CKBeme_2"
        Me.CKBeme_2.Size = New System.Drawing.Size(155, 22)
        Me.CKBeme_2.TabIndex = 173
        Me.CKBeme_2.Text = "Soccorso sanitario"
        '
        'CKBeme_3
        '
        Me.CKBeme_3.Location = New System.Drawing.Point(636, 1435)
        Me.CKBeme_3.Name = "CKBeme_3"
        Me.CKBeme_3.Size = New System.Drawing.Size(83, 22)
        Me.CKBeme_3.TabIndex = 174
        Me.CKBeme_3.Text = "Soccorso"
        '
        'CKBeme_4
        '
        Me.CKBeme_4.Location = New System.Drawing.Point(725, 1435)
        Me.CKBeme_4.Name = "CKBeme_4"
        Me.CKBeme_4.Size = New System.Drawing.Size(83, 22)
        Me.CKBeme_4.TabIndex = 175
        Me.CKBeme_4.Text = "Ricovero"
        '
        'CKBeme_5
        '
        Me.CKBeme_5.Location = New System.Drawing.Point(814, 1435)
        Me.CKBeme_5.Name = "CKBeme_5"
        Me.CKBeme_5.Size = New System.Drawing.Size(119, 22)
        Me.CKBeme_5.TabIndex = 176
        Me.CKBeme_5.Text = "Comunicazioni"
        '
        'CKBeme_6
        '
        Me.CKBeme_6.Location = New System.Drawing.Point(350, 1459)
        Me.CKBeme_6.Name = "CKBeme_6"
        Me.CKBeme_6.Size = New System.Drawing.Size(62, 22)
        Me.CKBeme_6.TabIndex = 177
        Me.CKBeme_6.Text = "Altro"
        '
        'LBLuso
        '
        Me.LBLuso.Location = New System.Drawing.Point(12, 1491)
        Me.LBLuso.Name = "LBLuso"
        Me.LBLuso.Size = New System.Drawing.Size(330, 18)
        Me.LBLuso.TabIndex = 178
        Me.LBLuso.Text = "Uso originario (codice e descrizione)"
        '
        'CMBuso_1
        '
        Me.CMBuso_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBuso_1.Location = New System.Drawing.Point(350, 1488)
        Me.CMBuso_1.Name = "CMBuso_1"
        Me.CMBuso_1.Size = New System.Drawing.Size(80, 23)
        Me.CMBuso_1.TabIndex = 179
        '
        'LBLuso_o
        '
        Me.LBLuso_o.Location = New System.Drawing.Point(438, 1491)
        Me.LBLuso_o.Name = "LBLuso_o"
        Me.LBLuso_o.Size = New System.Drawing.Size(380, 18)
        Me.LBLuso_o.Text = ""
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(12, 1521)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(330, 18)
        Me.Label144.TabIndex = 180
        Me.Label144.Text = "Uso attuale (codice e descrizione)"
        '
        'CMBuso_2
        '
        Me.CMBuso_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBuso_2.Location = New System.Drawing.Point(350, 1518)
        Me.CMBuso_2.Name = "CMBuso_2"
        Me.CMBuso_2.Size = New System.Drawing.Size(80, 23)
        Me.CMBuso_2.TabIndex = 181
        '
        'LBLuso_a
        '
        Me.LBLuso_a.Location = New System.Drawing.Point(438, 1521)
        Me.LBLuso_a.Name = "LBLuso_a"
        Me.LBLuso_a.Size = New System.Drawing.Size(380, 18)
        Me.LBLuso_a.Text = ""
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(12, 1551)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(330, 18)
        Me.Label145.TabIndex = 182
        Me.Label145.Text = "Anno di progettazione (campo 52)"
        '
        'TXBanno_p
        '
        Me.TXBanno_p.Location = New System.Drawing.Point(350, 1548)
        Me.TXBanno_p.Name = "TXBanno_p"
        Me.TXBanno_p.Size = New System.Drawing.Size(50, 23)
        Me.TXBanno_p.MaxLength = 4
        Me.TXBanno_p.TabIndex = 183
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(12, 1581)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(330, 18)
        Me.Label146.TabIndex = 184
        Me.Label146.Text = "Anno di fine costruzione (campo 53)"
        '
        'TXBanno_c
        '
        Me.TXBanno_c.Location = New System.Drawing.Point(350, 1578)
        Me.TXBanno_c.Name = "TXBanno_c"
        Me.TXBanno_c.Size = New System.Drawing.Size(50, 23)
        Me.TXBanno_c.MaxLength = 4
        Me.TXBanno_c.TabIndex = 185
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(12, 1611)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(330, 18)
        Me.Label147.TabIndex = 186
        Me.Label147.Text = "Numero di persone presenti"
        '
        'TXBpersone
        '
        Me.TXBpersone.Location = New System.Drawing.Point(350, 1608)
        Me.TXBpersone.Name = "TXBpersone"
        Me.TXBpersone.Size = New System.Drawing.Size(60, 23)
        Me.TXBpersone.Text = "0"
        Me.TXBpersone.MaxLength = 6
        Me.TXBpersone.TabIndex = 187
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(12, 1641)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(330, 18)
        Me.Label148.TabIndex = 188
        Me.Label148.Text = "Ore di uso al giorno (campo 55)"
        '
        'TXBore_g
        '
        Me.TXBore_g.Location = New System.Drawing.Point(350, 1638)
        Me.TXBore_g.Name = "TXBore_g"
        Me.TXBore_g.Size = New System.Drawing.Size(40, 23)
        Me.TXBore_g.Text = "0"
        Me.TXBore_g.MaxLength = 2
        Me.TXBore_g.TabIndex = 189
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(12, 1671)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(330, 18)
        Me.Label150.TabIndex = 190
        Me.Label150.Text = "Mesi di uso all'anno (campo 56)"
        '
        'TXBore_m
        '
        Me.TXBore_m.Location = New System.Drawing.Point(350, 1668)
        Me.TXBore_m.Name = "TXBore_m"
        Me.TXBore_m.Size = New System.Drawing.Size(40, 23)
        Me.TXBore_m.Text = "0"
        Me.TXBore_m.MaxLength = 2
        Me.TXBore_m.TabIndex = 191
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(12, 1704)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 192
        Me.Label18.Text = "INTERVENTI, EVENTI E VERIFICHE"
        '
        'LBLinterv
        '
        Me.LBLinterv.Location = New System.Drawing.Point(12, 1737)
        Me.LBLinterv.Name = "LBLinterv"
        Me.LBLinterv.Size = New System.Drawing.Size(330, 18)
        Me.LBLinterv.TabIndex = 193
        Me.LBLinterv.Text = "Interventi strutturali eseguiti"
        '
        'RBTinterv_sì
        '
        Me.RBTinterv_sì.Location = New System.Drawing.Point(4, 2)
        Me.RBTinterv_sì.Name = "RBTinterv_sì"
        Me.RBTinterv_sì.Size = New System.Drawing.Size(40, 22)
        Me.RBTinterv_sì.TabIndex = 194
        Me.RBTinterv_sì.TabStop = True
        Me.RBTinterv_sì.Text = "Sì"
        '
        'RBTinterv_no
        '
        Me.RBTinterv_no.Location = New System.Drawing.Point(50, 2)
        Me.RBTinterv_no.Name = "RBTinterv_no"
        Me.RBTinterv_no.Size = New System.Drawing.Size(40, 22)
        Me.RBTinterv_no.TabIndex = 195
        Me.RBTinterv_no.TabStop = True
        Me.RBTinterv_no.Text = "No"
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(350, 1733)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(640, 26)
        Me.Panel9.TabIndex = 196
        Me.Panel9.Controls.Add(Me.RBTinterv_sì)
        Me.Panel9.Controls.Add(Me.RBTinterv_no)
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(12, 1769)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(330, 18)
        Me.Label151.TabIndex = 197
        Me.Label151.Text = "Anno degli interventi (campo 58)"
        '
        'TXBanno_int
        '
        Me.TXBanno_int.Location = New System.Drawing.Point(350, 1766)
        Me.TXBanno_int.Name = "TXBanno_int"
        Me.TXBanno_int.Size = New System.Drawing.Size(50, 23)
        Me.TXBanno_int.MaxLength = 4
        Me.TXBanno_int.Enabled = False
        Me.TXBanno_int.TabIndex = 198
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(12, 1799)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(330, 18)
        Me.Label152.TabIndex = 199
        Me.Label152.Text = "Tipo di interventi"
        '
        'CKBinterv_1
        '
        Me.CKBinterv_1.Location = New System.Drawing.Point(350, 1797)
        Me.CKBinterv_1.Name = "CKBinterv_1"
        Me.CKBinterv_1.Size = New System.Drawing.Size(105, 22)
        Me.CKBinterv_1.Enabled = False
        Me.CKBinterv_1.TabIndex = 200
        Me.CKBinterv_1.Text = "Riparazione"
        '
        'CKBinterv_2
        '
        Me.CKBinterv_2.Location = New System.Drawing.Point(461, 1797)
        Me.CKBinterv_2.Name = "CKBinterv_2"
        Me.CKBinterv_2.Size = New System.Drawing.Size(119, 22)
        Me.CKBinterv_2.Enabled = False
        Me.CKBinterv_2.TabIndex = 201
        Me.CKBinterv_2.Text = "Miglioramento"
        '
        'CKBinterv_3
        '
        Me.CKBinterv_3.Location = New System.Drawing.Point(586, 1797)
        Me.CKBinterv_3.Name = "CKBinterv_3"
        Me.CKBinterv_3.Size = New System.Drawing.Size(105, 22)
        Me.CKBinterv_3.Enabled = False
        Me.CKBinterv_3.TabIndex = 202
        Me.CKBinterv_3.Text = "Adeguamento"
        '
        'CKBinterv_4
        '
        Me.CKBinterv_4.Location = New System.Drawing.Point(697, 1797)
        Me.CKBinterv_4.Name = "CKBinterv_4"
        Me.CKBinterv_4.Size = New System.Drawing.Size(98, 22)
        Me.CKBinterv_4.Enabled = False
        Me.CKBinterv_4.TabIndex = 203
        Me.CKBinterv_4.Text = "Fondazioni"
        '
        'CKBinterv_5
        '
        Me.CKBinterv_5.Location = New System.Drawing.Point(801, 1797)
        Me.CKBinterv_5.Name = "CKBinterv_5"
        Me.CKBinterv_5.Size = New System.Drawing.Size(62, 22)
        Me.CKBinterv_5.Enabled = False
        Me.CKBinterv_5.TabIndex = 204
        Me.CKBinterv_5.Text = "Solai"
        '
        'CKBinterv_6
        '
        Me.CKBinterv_6.Location = New System.Drawing.Point(869, 1797)
        Me.CKBinterv_6.Name = "CKBinterv_6"
        Me.CKBinterv_6.Size = New System.Drawing.Size(90, 22)
        Me.CKBinterv_6.Enabled = False
        Me.CKBinterv_6.TabIndex = 205
        Me.CKBinterv_6.Text = "Coperture"
        '
        'CKBinterv_7
        '
        Me.CKBinterv_7.Location = New System.Drawing.Point(350, 1821)
        Me.CKBinterv_7.Name = "CKBinterv_7"
        Me.CKBinterv_7.Size = New System.Drawing.Size(62, 22)
        Me.CKBinterv_7.Enabled = False
        Me.CKBinterv_7.TabIndex = 206
        Me.CKBinterv_7.Text = "Altro"
        '
        'LBLev_1
        '
        Me.LBLev_1.Location = New System.Drawing.Point(12, 1853)
        Me.LBLev_1.Name = "LBLev_1"
        Me.LBLev_1.Size = New System.Drawing.Size(330, 18)
        Me.LBLev_1.TabIndex = 207
        Me.LBLev_1.Text = "Evento subito n. 1 (campo 67)"
        '
        'CMBevento_1
        '
        Me.CMBevento_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBevento_1.Items.AddRange(New Object() {"Nessuno", "Sisma", "Frana", "Alluvione", "Altro evento"})
        Me.CMBevento_1.Location = New System.Drawing.Point(350, 1850)
        Me.CMBevento_1.Name = "CMBevento_1"
        Me.CMBevento_1.Size = New System.Drawing.Size(130, 23)
        Me.CMBevento_1.TabIndex = 208
        '
        'LBLdat_1
        '
        Me.LBLdat_1.Location = New System.Drawing.Point(488, 1853)
        Me.LBLdat_1.Name = "LBLdat_1"
        Me.LBLdat_1.Size = New System.Drawing.Size(40, 18)
        Me.LBLdat_1.Text = "data"
        '
        'TXBdata_a1
        '
        Me.TXBdata_a1.Location = New System.Drawing.Point(532, 1850)
        Me.TXBdata_a1.Name = "TXBdata_a1"
        Me.TXBdata_a1.Size = New System.Drawing.Size(28, 23)
        Me.TXBdata_a1.Text = "00"
        Me.TXBdata_a1.MaxLength = 2
        Me.TXBdata_a1.Enabled = False
        Me.TXBdata_a1.TabIndex = 209
        '
        'TXBdata_a2
        '
        Me.TXBdata_a2.Location = New System.Drawing.Point(568, 1850)
        Me.TXBdata_a2.Name = "TXBdata_a2"
        Me.TXBdata_a2.Size = New System.Drawing.Size(28, 23)
        Me.TXBdata_a2.Text = "00"
        Me.TXBdata_a2.MaxLength = 2
        Me.TXBdata_a2.Enabled = False
        Me.TXBdata_a2.TabIndex = 210
        '
        'TXBdata_a3
        '
        Me.TXBdata_a3.Location = New System.Drawing.Point(604, 1850)
        Me.TXBdata_a3.Name = "TXBdata_a3"
        Me.TXBdata_a3.Size = New System.Drawing.Size(45, 23)
        Me.TXBdata_a3.Text = "0000"
        Me.TXBdata_a3.MaxLength = 4
        Me.TXBdata_a3.Enabled = False
        Me.TXBdata_a3.TabIndex = 211
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(657, 1853)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(35, 18)
        Me.Label153.Text = "tipo"
        '
        'CMBtipo_1
        '
        Me.CMBtipo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBtipo_1.Items.AddRange(New Object() {"Danno lieve", "Danno grave", "Crollo parziale", "Riparazione", "Altro"})
        Me.CMBtipo_1.Location = New System.Drawing.Point(696, 1850)
        Me.CMBtipo_1.Name = "CMBtipo_1"
        Me.CMBtipo_1.Size = New System.Drawing.Size(130, 23)
        Me.CMBtipo_1.Enabled = False
        Me.CMBtipo_1.TabIndex = 212
        '
        'LBLev_2
        '
        Me.LBLev_2.Location = New System.Drawing.Point(12, 1883)
        Me.LBLev_2.Name = "LBLev_2"
        Me.LBLev_2.Size = New System.Drawing.Size(330, 18)
        Me.LBLev_2.TabIndex = 213
        Me.LBLev_2.Text = "Evento subito n. 2 (campo 70)"
        '
        'CMBevento_2
        '
        Me.CMBevento_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBevento_2.Items.AddRange(New Object() {"Nessuno", "Sisma", "Frana", "Alluvione", "Altro evento"})
        Me.CMBevento_2.Location = New System.Drawing.Point(350, 1880)
        Me.CMBevento_2.Name = "CMBevento_2"
        Me.CMBevento_2.Size = New System.Drawing.Size(130, 23)
        Me.CMBevento_2.TabIndex = 214
        '
        'LBLdat_2
        '
        Me.LBLdat_2.Location = New System.Drawing.Point(488, 1883)
        Me.LBLdat_2.Name = "LBLdat_2"
        Me.LBLdat_2.Size = New System.Drawing.Size(40, 18)
        Me.LBLdat_2.Text = "data"
        '
        'TXBdata_b1
        '
        Me.TXBdata_b1.Location = New System.Drawing.Point(532, 1880)
        Me.TXBdata_b1.Name = "TXBdata_b1"
        Me.TXBdata_b1.Size = New System.Drawing.Size(28, 23)
        Me.TXBdata_b1.Text = "00"
        Me.TXBdata_b1.MaxLength = 2
        Me.TXBdata_b1.Enabled = False
        Me.TXBdata_b1.TabIndex = 215
        '
        'TXBdata_b2
        '
        Me.TXBdata_b2.Location = New System.Drawing.Point(568, 1880)
        Me.TXBdata_b2.Name = "TXBdata_b2"
        Me.TXBdata_b2.Size = New System.Drawing.Size(28, 23)
        Me.TXBdata_b2.Text = "00"
        Me.TXBdata_b2.MaxLength = 2
        Me.TXBdata_b2.Enabled = False
        Me.TXBdata_b2.TabIndex = 216
        '
        'TXBdata_b3
        '
        Me.TXBdata_b3.Location = New System.Drawing.Point(604, 1880)
        Me.TXBdata_b3.Name = "TXBdata_b3"
        Me.TXBdata_b3.Size = New System.Drawing.Size(45, 23)
        Me.TXBdata_b3.Text = "0000"
        Me.TXBdata_b3.MaxLength = 4
        Me.TXBdata_b3.Enabled = False
        Me.TXBdata_b3.TabIndex = 217
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(657, 1883)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(35, 18)
        Me.Label154.Text = "tipo"
        '
        'CMBtipo_2
        '
        Me.CMBtipo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBtipo_2.Items.AddRange(New Object() {"Danno lieve", "Danno grave", "Crollo parziale", "Riparazione", "Altro"})
        Me.CMBtipo_2.Location = New System.Drawing.Point(696, 1880)
        Me.CMBtipo_2.Name = "CMBtipo_2"
        Me.CMBtipo_2.Size = New System.Drawing.Size(130, 23)
        Me.CMBtipo_2.Enabled = False
        Me.CMBtipo_2.TabIndex = 218
        '
        'LBLev_3
        '
        Me.LBLev_3.Location = New System.Drawing.Point(12, 1913)
        Me.LBLev_3.Name = "LBLev_3"
        Me.LBLev_3.Size = New System.Drawing.Size(330, 18)
        Me.LBLev_3.TabIndex = 219
        Me.LBLev_3.Text = "Evento subito n. 3 (campo 73)"
        '
        'CMBevento_3
        '
        Me.CMBevento_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBevento_3.Items.AddRange(New Object() {"Nessuno", "Sisma", "Frana", "Alluvione", "Altro evento"})
        Me.CMBevento_3.Location = New System.Drawing.Point(350, 1910)
        Me.CMBevento_3.Name = "CMBevento_3"
        Me.CMBevento_3.Size = New System.Drawing.Size(130, 23)
        Me.CMBevento_3.TabIndex = 220
        '
        'LBLdat_3
        '
        Me.LBLdat_3.Location = New System.Drawing.Point(488, 1913)
        Me.LBLdat_3.Name = "LBLdat_3"
        Me.LBLdat_3.Size = New System.Drawing.Size(40, 18)
        Me.LBLdat_3.Text = "data"
        '
        'TXBdata_c1
        '
        Me.TXBdata_c1.Location = New System.Drawing.Point(532, 1910)
        Me.TXBdata_c1.Name = "TXBdata_c1"
        Me.TXBdata_c1.Size = New System.Drawing.Size(28, 23)
        Me.TXBdata_c1.Text = "00"
        Me.TXBdata_c1.MaxLength = 2
        Me.TXBdata_c1.Enabled = False
        Me.TXBdata_c1.TabIndex = 221
        '
        'TXBdata_c2
        '
        Me.TXBdata_c2.Location = New System.Drawing.Point(568, 1910)
        Me.TXBdata_c2.Name = "TXBdata_c2"
        Me.TXBdata_c2.Size = New System.Drawing.Size(28, 23)
        Me.TXBdata_c2.Text = "00"
        Me.TXBdata_c2.MaxLength = 2
        Me.TXBdata_c2.Enabled = False
        Me.TXBdata_c2.TabIndex = 222
        '
        'TXBdata_c3
        '
        Me.TXBdata_c3.Location = New System.Drawing.Point(604, 1910)
        Me.TXBdata_c3.Name = "TXBdata_c3"
        Me.TXBdata_c3.Size = New System.Drawing.Size(45, 23)
        Me.TXBdata_c3.Text = "0000"
        Me.TXBdata_c3.MaxLength = 4
        Me.TXBdata_c3.Enabled = False
        Me.TXBdata_c3.TabIndex = 223
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(657, 1913)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(35, 18)
        Me.Label155.Text = "tipo"
        '
        'CMBtipo_3
        '
        Me.CMBtipo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBtipo_3.Items.AddRange(New Object() {"Danno lieve", "Danno grave", "Crollo parziale", "Riparazione", "Altro"})
        Me.CMBtipo_3.Location = New System.Drawing.Point(696, 1910)
        Me.CMBtipo_3.Name = "CMBtipo_3"
        Me.CMBtipo_3.Size = New System.Drawing.Size(130, 23)
        Me.CMBtipo_3.Enabled = False
        Me.CMBtipo_3.TabIndex = 224
        '
        'LBLver
        '
        Me.LBLver.Location = New System.Drawing.Point(12, 1943)
        Me.LBLver.Name = "LBLver"
        Me.LBLver.Size = New System.Drawing.Size(330, 18)
        Me.LBLver.TabIndex = 225
        Me.LBLver.Text = "Verifica sismica"
        '
        'RBTverif_1
        '
        Me.RBTverif_1.Location = New System.Drawing.Point(4, 2)
        Me.RBTverif_1.Name = "RBTverif_1"
        Me.RBTverif_1.Size = New System.Drawing.Size(83, 22)
        Me.RBTverif_1.TabIndex = 226
        Me.RBTverif_1.TabStop = True
        Me.RBTverif_1.Text = "Eseguita"
        '
        'RBTverif_2
        '
        Me.RBTverif_2.Location = New System.Drawing.Point(93, 2)
        Me.RBTverif_2.Name = "RBTverif_2"
        Me.RBTverif_2.Size = New System.Drawing.Size(83, 22)
        Me.RBTverif_2.TabIndex = 227
        Me.RBTverif_2.TabStop = True
        Me.RBTverif_2.Text = "In corso"
        '
        'RBTverif_3
        '
        Me.RBTverif_3.Location = New System.Drawing.Point(182, 2)
        Me.RBTverif_3.Name = "RBTverif_3"
        Me.RBTverif_3.Size = New System.Drawing.Size(112, 22)
        Me.RBTverif_3.TabIndex = 228
        Me.RBTverif_3.TabStop = True
        Me.RBTverif_3.Text = "Non eseguita"
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(350, 1939)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(640, 26)
        Me.Panel10.TabIndex = 229
        Me.Panel10.Controls.Add(Me.RBTverif_1)
        Me.Panel10.Controls.Add(Me.RBTverif_2)
        Me.Panel10.Controls.Add(Me.RBTverif_3)
        '
        'BTTsalva
        '
        Me.BTTsalva.Location = New System.Drawing.Point(350, 1980)
        Me.BTTsalva.Name = "BTTsalva"
        Me.BTTsalva.Size = New System.Drawing.Size(100, 30)
        Me.BTTsalva.TabIndex = 230
        Me.BTTsalva.Text = "Salva"
        '
        'BTTstampa
        '
        Me.BTTstampa.Enabled = False
        Me.BTTstampa.Location = New System.Drawing.Point(460, 1980)
        Me.BTTstampa.Name = "BTTstampa"
        Me.BTTstampa.Size = New System.Drawing.Size(100, 30)
        Me.BTTstampa.TabIndex = 231
        Me.BTTstampa.Text = "Stampa"
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Location = New System.Drawing.Point(570, 1980)
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.Size = New System.Drawing.Size(100, 30)
        Me.BTTchiudi.TabIndex = 232
        Me.BTTchiudi.Text = "Chiudi"
        '
        'TXBid_es
        '
        Me.TXBid_es.Location = New System.Drawing.Point(12, 1980)
        Me.TXBid_es.Name = "TXBid_es"
        Me.TXBid_es.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_es.TabIndex = 233
        Me.TXBid_es.Visible = False
        '
        'TXBid_es_m
        '
        Me.TXBid_es_m.Location = New System.Drawing.Point(122, 1980)
        Me.TXBid_es_m.Name = "TXBid_es_m"
        Me.TXBid_es_m.Size = New System.Drawing.Size(100, 23)
        Me.TXBid_es_m.TabIndex = 234
        Me.TXBid_es_m.Visible = False
        '
        'TXBcheck
        '
        Me.TXBcheck.Location = New System.Drawing.Point(232, 1980)
        Me.TXBcheck.Name = "TXBcheck"
        Me.TXBcheck.Size = New System.Drawing.Size(100, 23)
        Me.TXBcheck.TabIndex = 235
        Me.TXBcheck.Visible = False
        '
        'scheda_ES
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(1010, 2020)
        Me.ClientSize = New System.Drawing.Size(1030, 700)
        Me.Controls.Add(Me.TXBcheck)
        Me.Controls.Add(Me.TXBid_es_m)
        Me.Controls.Add(Me.TXBid_es)
        Me.Controls.Add(Me.BTTchiudi)
        Me.Controls.Add(Me.BTTstampa)
        Me.Controls.Add(Me.BTTsalva)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.LBLver)
        Me.Controls.Add(Me.CMBtipo_3)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.TXBdata_c3)
        Me.Controls.Add(Me.TXBdata_c2)
        Me.Controls.Add(Me.TXBdata_c1)
        Me.Controls.Add(Me.LBLdat_3)
        Me.Controls.Add(Me.CMBevento_3)
        Me.Controls.Add(Me.LBLev_3)
        Me.Controls.Add(Me.CMBtipo_2)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.TXBdata_b3)
        Me.Controls.Add(Me.TXBdata_b2)
        Me.Controls.Add(Me.TXBdata_b1)
        Me.Controls.Add(Me.LBLdat_2)
        Me.Controls.Add(Me.CMBevento_2)
        Me.Controls.Add(Me.LBLev_2)
        Me.Controls.Add(Me.CMBtipo_1)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.TXBdata_a3)
        Me.Controls.Add(Me.TXBdata_a2)
        Me.Controls.Add(Me.TXBdata_a1)
        Me.Controls.Add(Me.LBLdat_1)
        Me.Controls.Add(Me.CMBevento_1)
        Me.Controls.Add(Me.LBLev_1)
        Me.Controls.Add(Me.CKBinterv_7)
        Me.Controls.Add(Me.CKBinterv_6)
        Me.Controls.Add(Me.CKBinterv_5)
        Me.Controls.Add(Me.CKBinterv_4)
        Me.Controls.Add(Me.CKBinterv_3)
        Me.Controls.Add(Me.CKBinterv_2)
        Me.Controls.Add(Me.CKBinterv_1)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.TXBanno_int)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.LBLinterv)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TXBore_m)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.TXBore_g)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.TXBpersone)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.TXBanno_c)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.TXBanno_p)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.LBLuso_a)
        Me.Controls.Add(Me.CMBuso_2)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.LBLuso_o)
        Me.Controls.Add(Me.CMBuso_1)
        Me.Controls.Add(Me.LBLuso)
        Me.Controls.Add(Me.CKBeme_6)
        Me.Controls.Add(Me.CKBeme_5)
        Me.Controls.Add(Me.CKBeme_4)
        Me.Controls.Add(Me.CKBeme_3)
        Me.Controls.Add(Me.CKBeme_2)
        Me.Controls.Add(Me.CKBeme_1)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.LBLfs)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.CKBlocal_3)
        Me.Controls.Add(Me.CKBlocal_2)
        Me.Controls.Add(Me.CKBlocal_1)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.CKBinst_5)
        Me.Controls.Add(Me.CKBinst_4)
        Me.Controls.Add(Me.CKBinst_3)
        Me.Controls.Add(Me.CKBinst_2)
        Me.Controls.Add(Me.CKBinst_1)
        Me.Controls.Add(Me.LBLtip)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.LBLzon)
        Me.Controls.Add(Me.CKBubi_2)
        Me.Controls.Add(Me.CKBubi_1)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.LBLmorf)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.CKBpriv)
        Me.Controls.Add(Me.CKBpubb)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.LBLman)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.LBLdan)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.LBLtip_mu)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.LBLstr)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TXBsuperf)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.TXBaltezza_tot)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.LBLalt)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.LBLint)
        Me.Controls.Add(Me.TXBn_piani)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.LBLspec)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.LBLfro)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.LBLpos)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TXBden)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TXBcivico)
        Me.Controls.Add(Me.TXBindirizzo)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TXBid_infra_d)
        Me.Controls.Add(Me.TXBid_infra_c)
        Me.Controls.Add(Me.TXBid_infra_b)
        Me.Controls.Add(Me.TXBid_infra_a)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TXBid_area)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TXBid_unità)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TXBid_aggreg_2)
        Me.Controls.Add(Me.TXBid_aggreg)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXBsezione)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TXBistat4)
        Me.Controls.Add(Me.CMBlocalità)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TXBistat3)
        Me.Controls.Add(Me.CMBcomune)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TXBistat2)
        Me.Controls.Add(Me.CMBprovincia)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXBistat1)
        Me.Controls.Add(Me.CMBregione)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTPdata)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label84)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "scheda_ES"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scheda ES - Edificio strategico"
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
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
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
