Partial Class scheda_AE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DTPdata = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CMBregione = New System.Windows.Forms.ComboBox()
        Me.TXBistat1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CMBprovincia = New System.Windows.Forms.ComboBox()
        Me.TXBistat2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMBcomune = New System.Windows.Forms.ComboBox()
        Me.TXBistat3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXBid_area = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CMBlocalità = New System.Windows.Forms.ComboBox()
        Me.TXBistat4 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXBden = New System.Windows.Forms.TextBox()
        Me.LBLtipoarea = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RBTtipo_1 = New System.Windows.Forms.RadioButton()
        Me.RBTtipo_2 = New System.Windows.Forms.RadioButton()
        Me.RBTtipo_3 = New System.Windows.Forms.RadioButton()
        Me.LBLpiano = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RBTpiano_1 = New System.Windows.Forms.RadioButton()
        Me.RBTpiano_2 = New System.Windows.Forms.RadioButton()
        Me.RBTpiano_3 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXBanno_piano = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBid_infra_a = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_b = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_c = New System.Windows.Forms.TextBox()
        Me.TXBid_infra_d = New System.Windows.Forms.TextBox()
        Me.LBLpav_per = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RBTpav_1 = New System.Windows.Forms.RadioButton()
        Me.RBTpav_2 = New System.Windows.Forms.RadioButton()
        Me.RBTpav_3 = New System.Windows.Forms.RadioButton()
        Me.RBTpav_4 = New System.Windows.Forms.RadioButton()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TXBsuper = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TXBrett_max = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TXBrett_min = New System.Windows.Forms.TextBox()
        Me.LBLacqua = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RBTacqua_1 = New System.Windows.Forms.RadioButton()
        Me.RBTacqua_2 = New System.Windows.Forms.RadioButton()
        Me.RBTacqua_3 = New System.Windows.Forms.RadioButton()
        Me.RBTacqua_4 = New System.Windows.Forms.RadioButton()
        Me.LBLele = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RBTelett_1 = New System.Windows.Forms.RadioButton()
        Me.RBTelett_2 = New System.Windows.Forms.RadioButton()
        Me.RBTelett_3 = New System.Windows.Forms.RadioButton()
        Me.RBTelett_4 = New System.Windows.Forms.RadioButton()
        Me.LBLfogn = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RBTfogn_1 = New System.Windows.Forms.RadioButton()
        Me.RBTfogn_2 = New System.Windows.Forms.RadioButton()
        Me.RBTfogn_3 = New System.Windows.Forms.RadioButton()
        Me.RBTfogn_4 = New System.Windows.Forms.RadioButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TXBaggregati = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TXBmanufatti = New System.Windows.Forms.TextBox()
        Me.LBLmorf = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RBTmorf_1 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_2 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_3 = New System.Windows.Forms.RadioButton()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.CKBubi_1 = New System.Windows.Forms.CheckBox()
        Me.CKBubi_2 = New System.Windows.Forms.CheckBox()
        Me.LBLzon = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.RBTzona_1 = New System.Windows.Forms.RadioButton()
        Me.RBTzona_2 = New System.Windows.Forms.RadioButton()
        Me.RBTzona_3 = New System.Windows.Forms.RadioButton()
        Me.LBLtip = New System.Windows.Forms.Label()
        Me.CKBinst_1 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_2 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_3 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_4 = New System.Windows.Forms.CheckBox()
        Me.CKBinst_5 = New System.Windows.Forms.CheckBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.CKBlocal_1 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_2 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_3 = New System.Windows.Forms.CheckBox()
        Me.LBLfal = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.RBTfalda_1 = New System.Windows.Forms.RadioButton()
        Me.RBTfalda_2 = New System.Windows.Forms.RadioButton()
        Me.RBTfalda_3 = New System.Windows.Forms.RadioButton()
        Me.LBLacq = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.RBTacque_1 = New System.Windows.Forms.RadioButton()
        Me.RBTacque_2 = New System.Windows.Forms.RadioButton()
        Me.RBTacque_3 = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.RBTr_1 = New System.Windows.Forms.RadioButton()
        Me.RBTr_2 = New System.Windows.Forms.RadioButton()
        Me.RBTr_3 = New System.Windows.Forms.RadioButton()
        Me.RBTr_4 = New System.Windows.Forms.RadioButton()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.RBTalluvio_sì = New System.Windows.Forms.RadioButton()
        Me.RBTalluvio_no = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BTTsalva = New System.Windows.Forms.Button()
        Me.BTTstampa = New System.Windows.Forms.Button()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.TXBid_ae = New System.Windows.Forms.TextBox()
        Me.TXBid_ae_m = New System.Windows.Forms.TextBox()
        Me.TXBcheck = New System.Windows.Forms.TextBox()
        Me.Panel5.SuspendLayout()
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
        Me.Panel23.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(10, 8)
        Me.Label29.Size = New System.Drawing.Size(880, 30)
        Me.Label29.Text = "SCHEDA AE - AREE DI EMERGENZA"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(620, 8)
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Text = "Codice ISTAT"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 30)
        Me.Label12.Size = New System.Drawing.Size(380, 24)
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Text = "1 - Data di compilazione"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 1
        '
        'DTPdata
        '
        Me.DTPdata.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPdata.Location = New System.Drawing.Point(400, 30)
        Me.DTPdata.Size = New System.Drawing.Size(200, 24)
        Me.DTPdata.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPdata.Name = "DTPdata"
        Me.DTPdata.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 62)
        Me.Label18.Size = New System.Drawing.Size(380, 24)
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Text = "2 - Regione"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 3
        '
        'CMBregione
        '
        Me.CMBregione.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBregione.Location = New System.Drawing.Point(400, 62)
        Me.CMBregione.Size = New System.Drawing.Size(260, 24)
        Me.CMBregione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBregione.FormattingEnabled = True
        Me.CMBregione.Name = "CMBregione"
        Me.CMBregione.TabIndex = 4
        '
        'TXBistat1
        '
        Me.TXBistat1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBistat1.Location = New System.Drawing.Point(620, 62)
        Me.TXBistat1.Size = New System.Drawing.Size(60, 24)
        Me.TXBistat1.ReadOnly = True
        Me.TXBistat1.Name = "TXBistat1"
        Me.TXBistat1.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 94)
        Me.Label19.Size = New System.Drawing.Size(380, 24)
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Text = "3 - Provincia"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 6
        '
        'CMBprovincia
        '
        Me.CMBprovincia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBprovincia.Location = New System.Drawing.Point(400, 94)
        Me.CMBprovincia.Size = New System.Drawing.Size(260, 24)
        Me.CMBprovincia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBprovincia.FormattingEnabled = True
        Me.CMBprovincia.Name = "CMBprovincia"
        Me.CMBprovincia.TabIndex = 7
        '
        'TXBistat2
        '
        Me.TXBistat2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBistat2.Location = New System.Drawing.Point(620, 94)
        Me.TXBistat2.Size = New System.Drawing.Size(60, 24)
        Me.TXBistat2.ReadOnly = True
        Me.TXBistat2.Name = "TXBistat2"
        Me.TXBistat2.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 126)
        Me.Label8.Size = New System.Drawing.Size(380, 24)
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Text = "4 - Comune"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 9
        '
        'CMBcomune
        '
        Me.CMBcomune.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBcomune.Location = New System.Drawing.Point(400, 126)
        Me.CMBcomune.Size = New System.Drawing.Size(260, 24)
        Me.CMBcomune.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBcomune.FormattingEnabled = True
        Me.CMBcomune.Name = "CMBcomune"
        Me.CMBcomune.TabIndex = 10
        '
        'TXBistat3
        '
        Me.TXBistat3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBistat3.Location = New System.Drawing.Point(620, 126)
        Me.TXBistat3.Size = New System.Drawing.Size(60, 24)
        Me.TXBistat3.ReadOnly = True
        Me.TXBistat3.Name = "TXBistat3"
        Me.TXBistat3.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 158)
        Me.Label10.Size = New System.Drawing.Size(380, 24)
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Text = "5 - Identificativo dell'area (ID area)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 12
        '
        'TXBid_area
        '
        Me.TXBid_area.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBid_area.Location = New System.Drawing.Point(400, 158)
        Me.TXBid_area.Size = New System.Drawing.Size(120, 24)
        Me.TXBid_area.MaxLength = 10
        Me.TXBid_area.Name = "TXBid_area"
        Me.TXBid_area.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 190)
        Me.Label11.Size = New System.Drawing.Size(380, 24)
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Text = "6 - Località"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 14
        '
        'CMBlocalità
        '
        Me.CMBlocalità.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBlocalità.Location = New System.Drawing.Point(400, 190)
        Me.CMBlocalità.Size = New System.Drawing.Size(260, 24)
        Me.CMBlocalità.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBlocalità.FormattingEnabled = True
        Me.CMBlocalità.Name = "CMBlocalità"
        Me.CMBlocalità.TabIndex = 15
        '
        'TXBistat4
        '
        Me.TXBistat4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBistat4.Location = New System.Drawing.Point(620, 190)
        Me.TXBistat4.Size = New System.Drawing.Size(60, 24)
        Me.TXBistat4.ReadOnly = True
        Me.TXBistat4.Name = "TXBistat4"
        Me.TXBistat4.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 222)
        Me.Label14.Size = New System.Drawing.Size(380, 24)
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Text = "7 - Denominazione dell'area"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 17
        '
        'TXBden
        '
        Me.TXBden.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBden.Location = New System.Drawing.Point(400, 222)
        Me.TXBden.Size = New System.Drawing.Size(440, 24)
        Me.TXBden.Name = "TXBden"
        Me.TXBden.TabIndex = 18
        '
        'LBLtipoarea
        '
        Me.LBLtipoarea.BackColor = System.Drawing.Color.Transparent
        Me.LBLtipoarea.Location = New System.Drawing.Point(10, 254)
        Me.LBLtipoarea.Size = New System.Drawing.Size(380, 24)
        Me.LBLtipoarea.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLtipoarea.Text = "8 - Tipo di area"
        Me.LBLtipoarea.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLtipoarea.Name = "LBLtipoarea"
        Me.LBLtipoarea.TabIndex = 19
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RBTtipo_3)
        Me.Panel5.Controls.Add(Me.RBTtipo_2)
        Me.Panel5.Controls.Add(Me.RBTtipo_1)
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Location = New System.Drawing.Point(400, 254)
        Me.Panel5.Size = New System.Drawing.Size(470, 28)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.TabIndex = 20
        '
        'RBTtipo_1
        '
        Me.RBTtipo_1.AutoSize = True
        Me.RBTtipo_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTtipo_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTtipo_1.Size = New System.Drawing.Size(114, 24)
        Me.RBTtipo_1.Text = "Ammassamento"
        Me.RBTtipo_1.UseVisualStyleBackColor = True
        Me.RBTtipo_1.Name = "RBTtipo_1"
        Me.RBTtipo_1.TabIndex = 0
        '
        'RBTtipo_2
        '
        Me.RBTtipo_2.AutoSize = True
        Me.RBTtipo_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTtipo_2.Location = New System.Drawing.Point(126, 2)
        Me.RBTtipo_2.Size = New System.Drawing.Size(86, 24)
        Me.RBTtipo_2.Text = "Ricovero"
        Me.RBTtipo_2.UseVisualStyleBackColor = True
        Me.RBTtipo_2.Name = "RBTtipo_2"
        Me.RBTtipo_2.TabIndex = 1
        '
        'RBTtipo_3
        '
        Me.RBTtipo_3.AutoSize = True
        Me.RBTtipo_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTtipo_3.Location = New System.Drawing.Point(222, 2)
        Me.RBTtipo_3.Size = New System.Drawing.Size(191, 24)
        Me.RBTtipo_3.Text = "Ammassamento e ricovero"
        Me.RBTtipo_3.UseVisualStyleBackColor = True
        Me.RBTtipo_3.Name = "RBTtipo_3"
        Me.RBTtipo_3.TabIndex = 2
        '
        'LBLpiano
        '
        Me.LBLpiano.BackColor = System.Drawing.Color.Transparent
        Me.LBLpiano.Location = New System.Drawing.Point(10, 290)
        Me.LBLpiano.Size = New System.Drawing.Size(380, 24)
        Me.LBLpiano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLpiano.Text = "9 - Area prevista nel piano di emergenza"
        Me.LBLpiano.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLpiano.Name = "LBLpiano"
        Me.LBLpiano.TabIndex = 21
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RBTpiano_3)
        Me.Panel6.Controls.Add(Me.RBTpiano_2)
        Me.Panel6.Controls.Add(Me.RBTpiano_1)
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Location = New System.Drawing.Point(400, 290)
        Me.Panel6.Size = New System.Drawing.Size(470, 28)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.TabIndex = 22
        '
        'RBTpiano_1
        '
        Me.RBTpiano_1.AutoSize = True
        Me.RBTpiano_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpiano_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTpiano_1.Size = New System.Drawing.Size(163, 24)
        Me.RBTpiano_1.Text = "Sì, piano approvato"
        Me.RBTpiano_1.UseVisualStyleBackColor = True
        Me.RBTpiano_1.Name = "RBTpiano_1"
        Me.RBTpiano_1.TabIndex = 0
        '
        'RBTpiano_2
        '
        Me.RBTpiano_2.AutoSize = True
        Me.RBTpiano_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpiano_2.Location = New System.Drawing.Point(175, 2)
        Me.RBTpiano_2.Size = New System.Drawing.Size(212, 24)
        Me.RBTpiano_2.Text = "Sì, piano in aggiornamento"
        Me.RBTpiano_2.UseVisualStyleBackColor = True
        Me.RBTpiano_2.Name = "RBTpiano_2"
        Me.RBTpiano_2.TabIndex = 1
        '
        'RBTpiano_3
        '
        Me.RBTpiano_3.AutoSize = True
        Me.RBTpiano_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpiano_3.Location = New System.Drawing.Point(397, 2)
        Me.RBTpiano_3.Size = New System.Drawing.Size(60, 24)
        Me.RBTpiano_3.Text = "No"
        Me.RBTpiano_3.UseVisualStyleBackColor = True
        Me.RBTpiano_3.Name = "RBTpiano_3"
        Me.RBTpiano_3.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 326)
        Me.Label13.Size = New System.Drawing.Size(380, 24)
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Text = "10 - Anno del piano di emergenza"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 23
        '
        'TXBanno_piano
        '
        Me.TXBanno_piano.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBanno_piano.Location = New System.Drawing.Point(400, 326)
        Me.TXBanno_piano.Size = New System.Drawing.Size(60, 24)
        Me.TXBanno_piano.MaxLength = 4
        Me.TXBanno_piano.Name = "TXBanno_piano"
        Me.TXBanno_piano.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 358)
        Me.Label7.Size = New System.Drawing.Size(380, 24)
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Text = "11 - ID infrastrutture di accessibilità/connessione"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 25
        '
        'TXBid_infra_a
        '
        Me.TXBid_infra_a.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBid_infra_a.Location = New System.Drawing.Point(400, 358)
        Me.TXBid_infra_a.Size = New System.Drawing.Size(100, 24)
        Me.TXBid_infra_a.MaxLength = 10
        Me.TXBid_infra_a.Name = "TXBid_infra_a"
        Me.TXBid_infra_a.TabIndex = 26
        '
        'TXBid_infra_b
        '
        Me.TXBid_infra_b.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBid_infra_b.Location = New System.Drawing.Point(510, 358)
        Me.TXBid_infra_b.Size = New System.Drawing.Size(100, 24)
        Me.TXBid_infra_b.MaxLength = 10
        Me.TXBid_infra_b.Enabled = False
        Me.TXBid_infra_b.Name = "TXBid_infra_b"
        Me.TXBid_infra_b.TabIndex = 27
        '
        'TXBid_infra_c
        '
        Me.TXBid_infra_c.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBid_infra_c.Location = New System.Drawing.Point(620, 358)
        Me.TXBid_infra_c.Size = New System.Drawing.Size(100, 24)
        Me.TXBid_infra_c.MaxLength = 10
        Me.TXBid_infra_c.Enabled = False
        Me.TXBid_infra_c.Name = "TXBid_infra_c"
        Me.TXBid_infra_c.TabIndex = 28
        '
        'TXBid_infra_d
        '
        Me.TXBid_infra_d.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBid_infra_d.Location = New System.Drawing.Point(730, 358)
        Me.TXBid_infra_d.Size = New System.Drawing.Size(100, 24)
        Me.TXBid_infra_d.MaxLength = 10
        Me.TXBid_infra_d.Enabled = False
        Me.TXBid_infra_d.Name = "TXBid_infra_d"
        Me.TXBid_infra_d.TabIndex = 29
        '
        'LBLpav_per
        '
        Me.LBLpav_per.BackColor = System.Drawing.Color.Transparent
        Me.LBLpav_per.Location = New System.Drawing.Point(10, 8)
        Me.LBLpav_per.Size = New System.Drawing.Size(380, 24)
        Me.LBLpav_per.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLpav_per.Text = "12 - Pavimentazione dell'area"
        Me.LBLpav_per.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLpav_per.Name = "LBLpav_per"
        Me.LBLpav_per.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RBTpav_4)
        Me.Panel7.Controls.Add(Me.RBTpav_3)
        Me.Panel7.Controls.Add(Me.RBTpav_2)
        Me.Panel7.Controls.Add(Me.RBTpav_1)
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Location = New System.Drawing.Point(400, 8)
        Me.Panel7.Size = New System.Drawing.Size(470, 106)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.TabIndex = 1
        '
        'RBTpav_1
        '
        Me.RBTpav_1.AutoSize = True
        Me.RBTpav_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpav_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTpav_1.Size = New System.Drawing.Size(460, 24)
        Me.RBTpav_1.Text = "Asfaltata o pavimentata"
        Me.RBTpav_1.UseVisualStyleBackColor = True
        Me.RBTpav_1.Name = "RBTpav_1"
        Me.RBTpav_1.TabIndex = 0
        '
        'RBTpav_2
        '
        Me.RBTpav_2.AutoSize = True
        Me.RBTpav_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpav_2.Location = New System.Drawing.Point(2, 28)
        Me.RBTpav_2.Size = New System.Drawing.Size(460, 24)
        Me.RBTpav_2.Text = "Parzialmente pavimentata"
        Me.RBTpav_2.UseVisualStyleBackColor = True
        Me.RBTpav_2.Name = "RBTpav_2"
        Me.RBTpav_2.TabIndex = 1
        '
        'RBTpav_3
        '
        Me.RBTpav_3.AutoSize = True
        Me.RBTpav_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpav_3.Location = New System.Drawing.Point(2, 54)
        Me.RBTpav_3.Size = New System.Drawing.Size(460, 24)
        Me.RBTpav_3.Text = "Sterrata o inghiaiata"
        Me.RBTpav_3.UseVisualStyleBackColor = True
        Me.RBTpav_3.Name = "RBTpav_3"
        Me.RBTpav_3.TabIndex = 2
        '
        'RBTpav_4
        '
        Me.RBTpav_4.AutoSize = True
        Me.RBTpav_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpav_4.Location = New System.Drawing.Point(2, 80)
        Me.RBTpav_4.Size = New System.Drawing.Size(460, 24)
        Me.RBTpav_4.Text = "Prato o terreno naturale"
        Me.RBTpav_4.UseVisualStyleBackColor = True
        Me.RBTpav_4.Name = "RBTpav_4"
        Me.RBTpav_4.TabIndex = 3
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(10, 122)
        Me.Label75.Size = New System.Drawing.Size(380, 24)
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Text = "13 - Superficie dell'area (m²)"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label75.Name = "Label75"
        Me.Label75.TabIndex = 2
        '
        'TXBsuper
        '
        Me.TXBsuper.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBsuper.Location = New System.Drawing.Point(400, 122)
        Me.TXBsuper.Size = New System.Drawing.Size(100, 24)
        Me.TXBsuper.Text = "0"
        Me.TXBsuper.Name = "TXBsuper"
        Me.TXBsuper.TabIndex = 3
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(10, 154)
        Me.Label71.Size = New System.Drawing.Size(380, 24)
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Text = "14 - Dimensione massima del rettangolo inscrivibile (m)"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label71.Name = "Label71"
        Me.Label71.TabIndex = 4
        '
        'TXBrett_max
        '
        Me.TXBrett_max.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBrett_max.Location = New System.Drawing.Point(400, 154)
        Me.TXBrett_max.Size = New System.Drawing.Size(100, 24)
        Me.TXBrett_max.Text = "0"
        Me.TXBrett_max.Name = "TXBrett_max"
        Me.TXBrett_max.TabIndex = 5
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(10, 186)
        Me.Label74.Size = New System.Drawing.Size(380, 24)
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Text = "15 - Dimensione minima del rettangolo inscrivibile (m)"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label74.Name = "Label74"
        Me.Label74.TabIndex = 6
        '
        'TXBrett_min
        '
        Me.TXBrett_min.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBrett_min.Location = New System.Drawing.Point(400, 186)
        Me.TXBrett_min.Size = New System.Drawing.Size(100, 24)
        Me.TXBrett_min.Text = "0"
        Me.TXBrett_min.Name = "TXBrett_min"
        Me.TXBrett_min.TabIndex = 7
        '
        'LBLacqua
        '
        Me.LBLacqua.BackColor = System.Drawing.Color.Transparent
        Me.LBLacqua.Location = New System.Drawing.Point(10, 218)
        Me.LBLacqua.Size = New System.Drawing.Size(380, 24)
        Me.LBLacqua.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLacqua.Text = "16 - Allaccio alla rete idrica"
        Me.LBLacqua.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLacqua.Name = "LBLacqua"
        Me.LBLacqua.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.RBTacqua_4)
        Me.Panel8.Controls.Add(Me.RBTacqua_3)
        Me.Panel8.Controls.Add(Me.RBTacqua_2)
        Me.Panel8.Controls.Add(Me.RBTacqua_1)
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Location = New System.Drawing.Point(400, 218)
        Me.Panel8.Size = New System.Drawing.Size(470, 106)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.TabIndex = 9
        '
        'RBTacqua_1
        '
        Me.RBTacqua_1.AutoSize = True
        Me.RBTacqua_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacqua_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTacqua_1.Size = New System.Drawing.Size(460, 24)
        Me.RBTacqua_1.Text = "Assente"
        Me.RBTacqua_1.UseVisualStyleBackColor = True
        Me.RBTacqua_1.Name = "RBTacqua_1"
        Me.RBTacqua_1.TabIndex = 0
        '
        'RBTacqua_2
        '
        Me.RBTacqua_2.AutoSize = True
        Me.RBTacqua_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacqua_2.Location = New System.Drawing.Point(2, 28)
        Me.RBTacqua_2.Size = New System.Drawing.Size(460, 24)
        Me.RBTacqua_2.Text = "Presente nell'area"
        Me.RBTacqua_2.UseVisualStyleBackColor = True
        Me.RBTacqua_2.Name = "RBTacqua_2"
        Me.RBTacqua_2.TabIndex = 1
        '
        'RBTacqua_3
        '
        Me.RBTacqua_3.AutoSize = True
        Me.RBTacqua_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacqua_3.Location = New System.Drawing.Point(2, 54)
        Me.RBTacqua_3.Size = New System.Drawing.Size(460, 24)
        Me.RBTacqua_3.Text = "Predisposto ai margini dell'area"
        Me.RBTacqua_3.UseVisualStyleBackColor = True
        Me.RBTacqua_3.Name = "RBTacqua_3"
        Me.RBTacqua_3.TabIndex = 2
        '
        'RBTacqua_4
        '
        Me.RBTacqua_4.AutoSize = True
        Me.RBTacqua_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacqua_4.Location = New System.Drawing.Point(2, 80)
        Me.RBTacqua_4.Size = New System.Drawing.Size(460, 24)
        Me.RBTacqua_4.Text = "Realizzabile nelle vicinanze"
        Me.RBTacqua_4.UseVisualStyleBackColor = True
        Me.RBTacqua_4.Name = "RBTacqua_4"
        Me.RBTacqua_4.TabIndex = 3
        '
        'LBLele
        '
        Me.LBLele.BackColor = System.Drawing.Color.Transparent
        Me.LBLele.Location = New System.Drawing.Point(10, 332)
        Me.LBLele.Size = New System.Drawing.Size(380, 24)
        Me.LBLele.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLele.Text = "17 - Allaccio alla rete elettrica"
        Me.LBLele.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLele.Name = "LBLele"
        Me.LBLele.TabIndex = 10
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.RBTelett_4)
        Me.Panel9.Controls.Add(Me.RBTelett_3)
        Me.Panel9.Controls.Add(Me.RBTelett_2)
        Me.Panel9.Controls.Add(Me.RBTelett_1)
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Location = New System.Drawing.Point(400, 332)
        Me.Panel9.Size = New System.Drawing.Size(470, 106)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.TabIndex = 11
        '
        'RBTelett_1
        '
        Me.RBTelett_1.AutoSize = True
        Me.RBTelett_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTelett_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTelett_1.Size = New System.Drawing.Size(460, 24)
        Me.RBTelett_1.Text = "Assente"
        Me.RBTelett_1.UseVisualStyleBackColor = True
        Me.RBTelett_1.Name = "RBTelett_1"
        Me.RBTelett_1.TabIndex = 0
        '
        'RBTelett_2
        '
        Me.RBTelett_2.AutoSize = True
        Me.RBTelett_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTelett_2.Location = New System.Drawing.Point(2, 28)
        Me.RBTelett_2.Size = New System.Drawing.Size(460, 24)
        Me.RBTelett_2.Text = "Presente nell'area"
        Me.RBTelett_2.UseVisualStyleBackColor = True
        Me.RBTelett_2.Name = "RBTelett_2"
        Me.RBTelett_2.TabIndex = 1
        '
        'RBTelett_3
        '
        Me.RBTelett_3.AutoSize = True
        Me.RBTelett_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTelett_3.Location = New System.Drawing.Point(2, 54)
        Me.RBTelett_3.Size = New System.Drawing.Size(460, 24)
        Me.RBTelett_3.Text = "Predisposto ai margini dell'area"
        Me.RBTelett_3.UseVisualStyleBackColor = True
        Me.RBTelett_3.Name = "RBTelett_3"
        Me.RBTelett_3.TabIndex = 2
        '
        'RBTelett_4
        '
        Me.RBTelett_4.AutoSize = True
        Me.RBTelett_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTelett_4.Location = New System.Drawing.Point(2, 80)
        Me.RBTelett_4.Size = New System.Drawing.Size(460, 24)
        Me.RBTelett_4.Text = "Realizzabile nelle vicinanze"
        Me.RBTelett_4.UseVisualStyleBackColor = True
        Me.RBTelett_4.Name = "RBTelett_4"
        Me.RBTelett_4.TabIndex = 3
        '
        'LBLfogn
        '
        Me.LBLfogn.BackColor = System.Drawing.Color.Transparent
        Me.LBLfogn.Location = New System.Drawing.Point(10, 446)
        Me.LBLfogn.Size = New System.Drawing.Size(380, 24)
        Me.LBLfogn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLfogn.Text = "18 - Allaccio alla rete fognaria"
        Me.LBLfogn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLfogn.Name = "LBLfogn"
        Me.LBLfogn.TabIndex = 12
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.RBTfogn_4)
        Me.Panel10.Controls.Add(Me.RBTfogn_3)
        Me.Panel10.Controls.Add(Me.RBTfogn_2)
        Me.Panel10.Controls.Add(Me.RBTfogn_1)
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Location = New System.Drawing.Point(400, 446)
        Me.Panel10.Size = New System.Drawing.Size(470, 106)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.TabIndex = 13
        '
        'RBTfogn_1
        '
        Me.RBTfogn_1.AutoSize = True
        Me.RBTfogn_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfogn_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTfogn_1.Size = New System.Drawing.Size(460, 24)
        Me.RBTfogn_1.Text = "Assente"
        Me.RBTfogn_1.UseVisualStyleBackColor = True
        Me.RBTfogn_1.Name = "RBTfogn_1"
        Me.RBTfogn_1.TabIndex = 0
        '
        'RBTfogn_2
        '
        Me.RBTfogn_2.AutoSize = True
        Me.RBTfogn_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfogn_2.Location = New System.Drawing.Point(2, 28)
        Me.RBTfogn_2.Size = New System.Drawing.Size(460, 24)
        Me.RBTfogn_2.Text = "Presente nell'area"
        Me.RBTfogn_2.UseVisualStyleBackColor = True
        Me.RBTfogn_2.Name = "RBTfogn_2"
        Me.RBTfogn_2.TabIndex = 1
        '
        'RBTfogn_3
        '
        Me.RBTfogn_3.AutoSize = True
        Me.RBTfogn_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfogn_3.Location = New System.Drawing.Point(2, 54)
        Me.RBTfogn_3.Size = New System.Drawing.Size(460, 24)
        Me.RBTfogn_3.Text = "Predisposto ai margini dell'area"
        Me.RBTfogn_3.UseVisualStyleBackColor = True
        Me.RBTfogn_3.Name = "RBTfogn_3"
        Me.RBTfogn_3.TabIndex = 2
        '
        'RBTfogn_4
        '
        Me.RBTfogn_4.AutoSize = True
        Me.RBTfogn_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfogn_4.Location = New System.Drawing.Point(2, 80)
        Me.RBTfogn_4.Size = New System.Drawing.Size(460, 24)
        Me.RBTfogn_4.Text = "Realizzabile nelle vicinanze"
        Me.RBTfogn_4.UseVisualStyleBackColor = True
        Me.RBTfogn_4.Name = "RBTfogn_4"
        Me.RBTfogn_4.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 560)
        Me.Label35.Size = New System.Drawing.Size(380, 24)
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Text = "19 - Numero di aggregati strutturali interferenti"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 14
        '
        'TXBaggregati
        '
        Me.TXBaggregati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBaggregati.Location = New System.Drawing.Point(400, 560)
        Me.TXBaggregati.Size = New System.Drawing.Size(60, 24)
        Me.TXBaggregati.Text = "0"
        Me.TXBaggregati.Name = "TXBaggregati"
        Me.TXBaggregati.TabIndex = 15
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(10, 592)
        Me.Label36.Size = New System.Drawing.Size(380, 24)
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Text = "20 - Numero di unità strutturali isolate interferenti"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 16
        '
        'TXBmanufatti
        '
        Me.TXBmanufatti.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBmanufatti.Location = New System.Drawing.Point(400, 592)
        Me.TXBmanufatti.Size = New System.Drawing.Size(60, 24)
        Me.TXBmanufatti.Text = "0"
        Me.TXBmanufatti.Name = "TXBmanufatti"
        Me.TXBmanufatti.TabIndex = 17
        '
        'LBLmorf
        '
        Me.LBLmorf.BackColor = System.Drawing.Color.Transparent
        Me.LBLmorf.Location = New System.Drawing.Point(10, 624)
        Me.LBLmorf.Size = New System.Drawing.Size(380, 24)
        Me.LBLmorf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLmorf.Text = "21 - Morfologia"
        Me.LBLmorf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLmorf.Name = "LBLmorf"
        Me.LBLmorf.TabIndex = 18
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.RBTmorf_3)
        Me.Panel11.Controls.Add(Me.RBTmorf_2)
        Me.Panel11.Controls.Add(Me.RBTmorf_1)
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Location = New System.Drawing.Point(400, 624)
        Me.Panel11.Size = New System.Drawing.Size(470, 80)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.TabIndex = 19
        '
        'RBTmorf_1
        '
        Me.RBTmorf_1.AutoSize = True
        Me.RBTmorf_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTmorf_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTmorf_1.Size = New System.Drawing.Size(460, 24)
        Me.RBTmorf_1.Text = "Pianeggiante"
        Me.RBTmorf_1.UseVisualStyleBackColor = True
        Me.RBTmorf_1.Name = "RBTmorf_1"
        Me.RBTmorf_1.TabIndex = 0
        '
        'RBTmorf_2
        '
        Me.RBTmorf_2.AutoSize = True
        Me.RBTmorf_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTmorf_2.Location = New System.Drawing.Point(2, 28)
        Me.RBTmorf_2.Size = New System.Drawing.Size(460, 24)
        Me.RBTmorf_2.Text = "Su leggero pendio (15°÷30°)"
        Me.RBTmorf_2.UseVisualStyleBackColor = True
        Me.RBTmorf_2.Name = "RBTmorf_2"
        Me.RBTmorf_2.TabIndex = 1
        '
        'RBTmorf_3
        '
        Me.RBTmorf_3.AutoSize = True
        Me.RBTmorf_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTmorf_3.Location = New System.Drawing.Point(2, 54)
        Me.RBTmorf_3.Size = New System.Drawing.Size(460, 24)
        Me.RBTmorf_3.Text = "Su forte pendio (>30°)"
        Me.RBTmorf_3.UseVisualStyleBackColor = True
        Me.RBTmorf_3.Name = "RBTmorf_3"
        Me.RBTmorf_3.TabIndex = 2
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(10, 712)
        Me.Label86.Size = New System.Drawing.Size(380, 24)
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Text = "22 - Ubicazione"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label86.Name = "Label86"
        Me.Label86.TabIndex = 20
        '
        'CKBubi_1
        '
        Me.CKBubi_1.AutoSize = True
        Me.CKBubi_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBubi_1.Location = New System.Drawing.Point(402, 714)
        Me.CKBubi_1.Size = New System.Drawing.Size(460, 24)
        Me.CKBubi_1.Text = "Sotto versante incombente o forte pendio"
        Me.CKBubi_1.UseVisualStyleBackColor = True
        Me.CKBubi_1.Name = "CKBubi_1"
        Me.CKBubi_1.TabIndex = 21
        '
        'CKBubi_2
        '
        Me.CKBubi_2.AutoSize = True
        Me.CKBubi_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBubi_2.Location = New System.Drawing.Point(402, 740)
        Me.CKBubi_2.Size = New System.Drawing.Size(460, 24)
        Me.CKBubi_2.Text = "Sopra versante incombente o cresta"
        Me.CKBubi_2.UseVisualStyleBackColor = True
        Me.CKBubi_2.Name = "CKBubi_2"
        Me.CKBubi_2.TabIndex = 22
        '
        'LBLzon
        '
        Me.LBLzon.BackColor = System.Drawing.Color.Transparent
        Me.LBLzon.Location = New System.Drawing.Point(10, 772)
        Me.LBLzon.Size = New System.Drawing.Size(380, 24)
        Me.LBLzon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLzon.Text = "23 - Zona di microzonazione sismica"
        Me.LBLzon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLzon.Name = "LBLzon"
        Me.LBLzon.TabIndex = 23
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.RBTzona_3)
        Me.Panel12.Controls.Add(Me.RBTzona_2)
        Me.Panel12.Controls.Add(Me.RBTzona_1)
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Location = New System.Drawing.Point(400, 772)
        Me.Panel12.Size = New System.Drawing.Size(470, 28)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.TabIndex = 24
        '
        'RBTzona_1
        '
        Me.RBTzona_1.AutoSize = True
        Me.RBTzona_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTzona_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTzona_1.Size = New System.Drawing.Size(79, 24)
        Me.RBTzona_1.Text = "Stabile"
        Me.RBTzona_1.UseVisualStyleBackColor = True
        Me.RBTzona_1.Name = "RBTzona_1"
        Me.RBTzona_1.TabIndex = 0
        '
        'RBTzona_2
        '
        Me.RBTzona_2.AutoSize = True
        Me.RBTzona_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTzona_2.Location = New System.Drawing.Point(91, 2)
        Me.RBTzona_2.Size = New System.Drawing.Size(212, 24)
        Me.RBTzona_2.Text = "Stabile con amplificazioni"
        Me.RBTzona_2.UseVisualStyleBackColor = True
        Me.RBTzona_2.Name = "RBTzona_2"
        Me.RBTzona_2.TabIndex = 1
        '
        'RBTzona_3
        '
        Me.RBTzona_3.AutoSize = True
        Me.RBTzona_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTzona_3.Location = New System.Drawing.Point(313, 2)
        Me.RBTzona_3.Size = New System.Drawing.Size(93, 24)
        Me.RBTzona_3.Text = "Instabile"
        Me.RBTzona_3.UseVisualStyleBackColor = True
        Me.RBTzona_3.Name = "RBTzona_3"
        Me.RBTzona_3.TabIndex = 2
        '
        'LBLtip
        '
        Me.LBLtip.BackColor = System.Drawing.Color.Transparent
        Me.LBLtip.Location = New System.Drawing.Point(10, 808)
        Me.LBLtip.Size = New System.Drawing.Size(380, 24)
        Me.LBLtip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLtip.Text = "24 - Tipo di instabilità"
        Me.LBLtip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLtip.Name = "LBLtip"
        Me.LBLtip.TabIndex = 25
        '
        'CKBinst_1
        '
        Me.CKBinst_1.AutoSize = True
        Me.CKBinst_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_1.Location = New System.Drawing.Point(402, 810)
        Me.CKBinst_1.Size = New System.Drawing.Size(460, 24)
        Me.CKBinst_1.Text = "Frana"
        Me.CKBinst_1.UseVisualStyleBackColor = True
        Me.CKBinst_1.Enabled = False
        Me.CKBinst_1.Name = "CKBinst_1"
        Me.CKBinst_1.TabIndex = 26
        '
        'CKBinst_2
        '
        Me.CKBinst_2.AutoSize = True
        Me.CKBinst_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_2.Location = New System.Drawing.Point(402, 836)
        Me.CKBinst_2.Size = New System.Drawing.Size(460, 24)
        Me.CKBinst_2.Text = "Liquefazione"
        Me.CKBinst_2.UseVisualStyleBackColor = True
        Me.CKBinst_2.Enabled = False
        Me.CKBinst_2.Name = "CKBinst_2"
        Me.CKBinst_2.TabIndex = 27
        '
        'CKBinst_3
        '
        Me.CKBinst_3.AutoSize = True
        Me.CKBinst_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_3.Location = New System.Drawing.Point(402, 862)
        Me.CKBinst_3.Size = New System.Drawing.Size(460, 24)
        Me.CKBinst_3.Text = "Faglia attiva e capace"
        Me.CKBinst_3.UseVisualStyleBackColor = True
        Me.CKBinst_3.Enabled = False
        Me.CKBinst_3.Name = "CKBinst_3"
        Me.CKBinst_3.TabIndex = 28
        '
        'CKBinst_4
        '
        Me.CKBinst_4.AutoSize = True
        Me.CKBinst_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_4.Location = New System.Drawing.Point(402, 888)
        Me.CKBinst_4.Size = New System.Drawing.Size(460, 24)
        Me.CKBinst_4.Text = "Cedimenti differenziali"
        Me.CKBinst_4.UseVisualStyleBackColor = True
        Me.CKBinst_4.Enabled = False
        Me.CKBinst_4.Name = "CKBinst_4"
        Me.CKBinst_4.TabIndex = 29
        '
        'CKBinst_5
        '
        Me.CKBinst_5.AutoSize = True
        Me.CKBinst_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_5.Location = New System.Drawing.Point(402, 914)
        Me.CKBinst_5.Size = New System.Drawing.Size(460, 24)
        Me.CKBinst_5.Text = "Cavità sotterranee"
        Me.CKBinst_5.UseVisualStyleBackColor = True
        Me.CKBinst_5.Enabled = False
        Me.CKBinst_5.Name = "CKBinst_5"
        Me.CKBinst_5.TabIndex = 30
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(10, 946)
        Me.Label94.Size = New System.Drawing.Size(380, 24)
        Me.Label94.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Text = "25 - Localizzazione della frana"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label94.Name = "Label94"
        Me.Label94.TabIndex = 31
        '
        'CKBlocal_1
        '
        Me.CKBlocal_1.AutoSize = True
        Me.CKBlocal_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBlocal_1.Location = New System.Drawing.Point(402, 948)
        Me.CKBlocal_1.Size = New System.Drawing.Size(460, 24)
        Me.CKBlocal_1.Text = "Interferente con l'area"
        Me.CKBlocal_1.UseVisualStyleBackColor = True
        Me.CKBlocal_1.Name = "CKBlocal_1"
        Me.CKBlocal_1.TabIndex = 32
        '
        'CKBlocal_2
        '
        Me.CKBlocal_2.AutoSize = True
        Me.CKBlocal_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBlocal_2.Location = New System.Drawing.Point(402, 974)
        Me.CKBlocal_2.Size = New System.Drawing.Size(460, 24)
        Me.CKBlocal_2.Text = "A monte"
        Me.CKBlocal_2.UseVisualStyleBackColor = True
        Me.CKBlocal_2.Name = "CKBlocal_2"
        Me.CKBlocal_2.TabIndex = 33
        '
        'CKBlocal_3
        '
        Me.CKBlocal_3.AutoSize = True
        Me.CKBlocal_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBlocal_3.Location = New System.Drawing.Point(402, 1000)
        Me.CKBlocal_3.Size = New System.Drawing.Size(460, 24)
        Me.CKBlocal_3.Text = "A valle"
        Me.CKBlocal_3.UseVisualStyleBackColor = True
        Me.CKBlocal_3.Name = "CKBlocal_3"
        Me.CKBlocal_3.TabIndex = 34
        '
        'LBLfal
        '
        Me.LBLfal.BackColor = System.Drawing.Color.Transparent
        Me.LBLfal.Location = New System.Drawing.Point(10, 1032)
        Me.LBLfal.Size = New System.Drawing.Size(380, 24)
        Me.LBLfal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLfal.Text = "26 - Falda"
        Me.LBLfal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLfal.Name = "LBLfal"
        Me.LBLfal.TabIndex = 35
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.RBTfalda_3)
        Me.Panel13.Controls.Add(Me.RBTfalda_2)
        Me.Panel13.Controls.Add(Me.RBTfalda_1)
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Location = New System.Drawing.Point(400, 1032)
        Me.Panel13.Size = New System.Drawing.Size(470, 28)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.TabIndex = 36
        '
        'RBTfalda_1
        '
        Me.RBTfalda_1.AutoSize = True
        Me.RBTfalda_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfalda_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTfalda_1.Size = New System.Drawing.Size(79, 24)
        Me.RBTfalda_1.Text = "Assente"
        Me.RBTfalda_1.UseVisualStyleBackColor = True
        Me.RBTfalda_1.Name = "RBTfalda_1"
        Me.RBTfalda_1.TabIndex = 0
        '
        'RBTfalda_2
        '
        Me.RBTfalda_2.AutoSize = True
        Me.RBTfalda_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfalda_2.Location = New System.Drawing.Point(91, 2)
        Me.RBTfalda_2.Size = New System.Drawing.Size(86, 24)
        Me.RBTfalda_2.Text = "Freatica"
        Me.RBTfalda_2.UseVisualStyleBackColor = True
        Me.RBTfalda_2.Name = "RBTfalda_2"
        Me.RBTfalda_2.TabIndex = 1
        '
        'RBTfalda_3
        '
        Me.RBTfalda_3.AutoSize = True
        Me.RBTfalda_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfalda_3.Location = New System.Drawing.Point(187, 2)
        Me.RBTfalda_3.Size = New System.Drawing.Size(93, 24)
        Me.RBTfalda_3.Text = "Artesiana"
        Me.RBTfalda_3.UseVisualStyleBackColor = True
        Me.RBTfalda_3.Name = "RBTfalda_3"
        Me.RBTfalda_3.TabIndex = 2
        '
        'LBLacq
        '
        Me.LBLacq.BackColor = System.Drawing.Color.Transparent
        Me.LBLacq.Location = New System.Drawing.Point(10, 1068)
        Me.LBLacq.Size = New System.Drawing.Size(380, 24)
        Me.LBLacq.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLacq.Text = "27 - Acque superficiali"
        Me.LBLacq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLacq.Name = "LBLacq"
        Me.LBLacq.TabIndex = 37
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.RBTacque_3)
        Me.Panel14.Controls.Add(Me.RBTacque_2)
        Me.Panel14.Controls.Add(Me.RBTacque_1)
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Location = New System.Drawing.Point(400, 1068)
        Me.Panel14.Size = New System.Drawing.Size(470, 80)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.TabIndex = 38
        '
        'RBTacque_1
        '
        Me.RBTacque_1.AutoSize = True
        Me.RBTacque_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacque_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTacque_1.Size = New System.Drawing.Size(460, 24)
        Me.RBTacque_1.Text = "Assenti"
        Me.RBTacque_1.UseVisualStyleBackColor = True
        Me.RBTacque_1.Name = "RBTacque_1"
        Me.RBTacque_1.TabIndex = 0
        '
        'RBTacque_2
        '
        Me.RBTacque_2.AutoSize = True
        Me.RBTacque_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacque_2.Location = New System.Drawing.Point(2, 28)
        Me.RBTacque_2.Size = New System.Drawing.Size(460, 24)
        Me.RBTacque_2.Text = "Ruscellamento diffuso"
        Me.RBTacque_2.UseVisualStyleBackColor = True
        Me.RBTacque_2.Name = "RBTacque_2"
        Me.RBTacque_2.TabIndex = 1
        '
        'RBTacque_3
        '
        Me.RBTacque_3.AutoSize = True
        Me.RBTacque_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacque_3.Location = New System.Drawing.Point(2, 54)
        Me.RBTacque_3.Size = New System.Drawing.Size(460, 24)
        Me.RBTacque_3.Text = "Ruscellamento concentrato"
        Me.RBTacque_3.UseVisualStyleBackColor = True
        Me.RBTacque_3.Name = "RBTacque_3"
        Me.RBTacque_3.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(10, 1156)
        Me.Label32.Size = New System.Drawing.Size(380, 24)
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Text = "28 - Rischio frana del PAI"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 39
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.RBTr_4)
        Me.Panel15.Controls.Add(Me.RBTr_3)
        Me.Panel15.Controls.Add(Me.RBTr_2)
        Me.Panel15.Controls.Add(Me.RBTr_1)
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Location = New System.Drawing.Point(400, 1156)
        Me.Panel15.Size = New System.Drawing.Size(470, 28)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.TabIndex = 40
        '
        'RBTr_1
        '
        Me.RBTr_1.AutoSize = True
        Me.RBTr_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTr_1.Location = New System.Drawing.Point(2, 2)
        Me.RBTr_1.Size = New System.Drawing.Size(60, 24)
        Me.RBTr_1.Text = "R1"
        Me.RBTr_1.UseVisualStyleBackColor = True
        Me.RBTr_1.Name = "RBTr_1"
        Me.RBTr_1.TabIndex = 0
        '
        'RBTr_2
        '
        Me.RBTr_2.AutoSize = True
        Me.RBTr_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTr_2.Location = New System.Drawing.Point(72, 2)
        Me.RBTr_2.Size = New System.Drawing.Size(60, 24)
        Me.RBTr_2.Text = "R2"
        Me.RBTr_2.UseVisualStyleBackColor = True
        Me.RBTr_2.Name = "RBTr_2"
        Me.RBTr_2.TabIndex = 1
        '
        'RBTr_3
        '
        Me.RBTr_3.AutoSize = True
        Me.RBTr_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTr_3.Location = New System.Drawing.Point(142, 2)
        Me.RBTr_3.Size = New System.Drawing.Size(60, 24)
        Me.RBTr_3.Text = "R3"
        Me.RBTr_3.UseVisualStyleBackColor = True
        Me.RBTr_3.Name = "RBTr_3"
        Me.RBTr_3.TabIndex = 2
        '
        'RBTr_4
        '
        Me.RBTr_4.AutoSize = True
        Me.RBTr_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTr_4.Location = New System.Drawing.Point(212, 2)
        Me.RBTr_4.Size = New System.Drawing.Size(60, 24)
        Me.RBTr_4.Text = "R4"
        Me.RBTr_4.UseVisualStyleBackColor = True
        Me.RBTr_4.Name = "RBTr_4"
        Me.RBTr_4.TabIndex = 3
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(10, 1192)
        Me.Label111.Size = New System.Drawing.Size(380, 24)
        Me.Label111.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Text = "29 - Area alluvionabile"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.Name = "Label111"
        Me.Label111.TabIndex = 41
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.RBTalluvio_no)
        Me.Panel23.Controls.Add(Me.RBTalluvio_sì)
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Location = New System.Drawing.Point(400, 1192)
        Me.Panel23.Size = New System.Drawing.Size(470, 28)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.TabIndex = 42
        '
        'RBTalluvio_sì
        '
        Me.RBTalluvio_sì.AutoSize = True
        Me.RBTalluvio_sì.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTalluvio_sì.Location = New System.Drawing.Point(2, 2)
        Me.RBTalluvio_sì.Size = New System.Drawing.Size(60, 24)
        Me.RBTalluvio_sì.Text = "Sì"
        Me.RBTalluvio_sì.UseVisualStyleBackColor = True
        Me.RBTalluvio_sì.Name = "RBTalluvio_sì"
        Me.RBTalluvio_sì.TabIndex = 0
        '
        'RBTalluvio_no
        '
        Me.RBTalluvio_no.AutoSize = True
        Me.RBTalluvio_no.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTalluvio_no.Location = New System.Drawing.Point(72, 2)
        Me.RBTalluvio_no.Size = New System.Drawing.Size(60, 24)
        Me.RBTalluvio_no.Text = "No"
        Me.RBTalluvio_no.UseVisualStyleBackColor = True
        Me.RBTalluvio_no.Name = "RBTalluvio_no"
        Me.RBTalluvio_no.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Location = New System.Drawing.Point(10, 44)
        Me.Panel1.Size = New System.Drawing.Size(880, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 4)
        Me.Label1.Size = New System.Drawing.Size(860, 20)
        Me.Label1.Text = "Sezione 1 - IDENTIFICAZIONE DELL'AREA"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TXBid_infra_d)
        Me.Panel2.Controls.Add(Me.TXBid_infra_c)
        Me.Panel2.Controls.Add(Me.TXBid_infra_b)
        Me.Panel2.Controls.Add(Me.TXBid_infra_a)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.TXBanno_piano)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.LBLpiano)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.LBLtipoarea)
        Me.Panel2.Controls.Add(Me.TXBden)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.TXBistat4)
        Me.Panel2.Controls.Add(Me.CMBlocalità)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.TXBid_area)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.TXBistat3)
        Me.Panel2.Controls.Add(Me.CMBcomune)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.TXBistat2)
        Me.Panel2.Controls.Add(Me.CMBprovincia)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.TXBistat1)
        Me.Panel2.Controls.Add(Me.CMBregione)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.DTPdata)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Location = New System.Drawing.Point(10, 76)
        Me.Panel2.Size = New System.Drawing.Size(880, 390)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel4.Location = New System.Drawing.Point(10, 474)
        Me.Panel4.Size = New System.Drawing.Size(880, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 4)
        Me.Label33.Size = New System.Drawing.Size(860, 20)
        Me.Label33.Text = "Sezione 2 - CARATTERISTICHE DELL'AREA"
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel23)
        Me.Panel3.Controls.Add(Me.Label111)
        Me.Panel3.Controls.Add(Me.Panel15)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Panel14)
        Me.Panel3.Controls.Add(Me.LBLacq)
        Me.Panel3.Controls.Add(Me.Panel13)
        Me.Panel3.Controls.Add(Me.LBLfal)
        Me.Panel3.Controls.Add(Me.CKBlocal_3)
        Me.Panel3.Controls.Add(Me.CKBlocal_2)
        Me.Panel3.Controls.Add(Me.CKBlocal_1)
        Me.Panel3.Controls.Add(Me.Label94)
        Me.Panel3.Controls.Add(Me.CKBinst_5)
        Me.Panel3.Controls.Add(Me.CKBinst_4)
        Me.Panel3.Controls.Add(Me.CKBinst_3)
        Me.Panel3.Controls.Add(Me.CKBinst_2)
        Me.Panel3.Controls.Add(Me.CKBinst_1)
        Me.Panel3.Controls.Add(Me.LBLtip)
        Me.Panel3.Controls.Add(Me.Panel12)
        Me.Panel3.Controls.Add(Me.LBLzon)
        Me.Panel3.Controls.Add(Me.CKBubi_2)
        Me.Panel3.Controls.Add(Me.CKBubi_1)
        Me.Panel3.Controls.Add(Me.Label86)
        Me.Panel3.Controls.Add(Me.Panel11)
        Me.Panel3.Controls.Add(Me.LBLmorf)
        Me.Panel3.Controls.Add(Me.TXBmanufatti)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.TXBaggregati)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Controls.Add(Me.LBLfogn)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.LBLele)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.LBLacqua)
        Me.Panel3.Controls.Add(Me.TXBrett_min)
        Me.Panel3.Controls.Add(Me.Label74)
        Me.Panel3.Controls.Add(Me.TXBrett_max)
        Me.Panel3.Controls.Add(Me.Label71)
        Me.Panel3.Controls.Add(Me.TXBsuper)
        Me.Panel3.Controls.Add(Me.Label75)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.LBLpav_per)
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Location = New System.Drawing.Point(10, 506)
        Me.Panel3.Size = New System.Drawing.Size(880, 1228)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.TabIndex = 4
        '
        'BTTsalva
        '
        Me.BTTsalva.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTTsalva.Location = New System.Drawing.Point(560, 1742)
        Me.BTTsalva.Size = New System.Drawing.Size(100, 32)
        Me.BTTsalva.Text = "&Salva"
        Me.BTTsalva.UseVisualStyleBackColor = True
        Me.BTTsalva.Name = "BTTsalva"
        Me.BTTsalva.TabIndex = 5
        '
        'BTTstampa
        '
        Me.BTTstampa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTTstampa.Location = New System.Drawing.Point(670, 1742)
        Me.BTTstampa.Size = New System.Drawing.Size(100, 32)
        Me.BTTstampa.Text = "&Stampa"
        Me.BTTstampa.UseVisualStyleBackColor = True
        Me.BTTstampa.Enabled = False
        Me.BTTstampa.Name = "BTTstampa"
        Me.BTTstampa.TabIndex = 6
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTTchiudi.Location = New System.Drawing.Point(780, 1742)
        Me.BTTchiudi.Size = New System.Drawing.Size(100, 32)
        Me.BTTchiudi.Text = "&Chiudi"
        Me.BTTchiudi.UseVisualStyleBackColor = True
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.TabIndex = 7
        '
        'TXBid_ae
        '
        Me.TXBid_ae.Location = New System.Drawing.Point(10, 1742)
        Me.TXBid_ae.Size = New System.Drawing.Size(100, 24)
        Me.TXBid_ae.Visible = False
        Me.TXBid_ae.ReadOnly = True
        Me.TXBid_ae.Name = "TXBid_ae"
        Me.TXBid_ae.TabIndex = 8
        '
        'TXBid_ae_m
        '
        Me.TXBid_ae_m.Location = New System.Drawing.Point(120, 1742)
        Me.TXBid_ae_m.Size = New System.Drawing.Size(100, 24)
        Me.TXBid_ae_m.Visible = False
        Me.TXBid_ae_m.ReadOnly = True
        Me.TXBid_ae_m.Name = "TXBid_ae_m"
        Me.TXBid_ae_m.TabIndex = 9
        '
        'TXBcheck
        '
        Me.TXBcheck.Location = New System.Drawing.Point(230, 1742)
        Me.TXBcheck.Size = New System.Drawing.Size(100, 24)
        Me.TXBcheck.Visible = False
        Me.TXBcheck.Name = "TXBcheck"
        Me.TXBcheck.TabIndex = 10
        '
        'scheda_AE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 10)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(920, 700)
        Me.Controls.Add(Me.TXBcheck)
        Me.Controls.Add(Me.TXBid_ae_m)
        Me.Controls.Add(Me.TXBid_ae)
        Me.Controls.Add(Me.BTTchiudi)
        Me.Controls.Add(Me.BTTstampa)
        Me.Controls.Add(Me.BTTsalva)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label29)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "scheda_AE"
        Me.Text = "Scheda AE"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
