Partial Class scheda_AC
    Inherits System.Windows.Forms.Form

    'NOTA: La procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(scheda_AC))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DTPdata = New System.Windows.Forms.DateTimePicker()
        Me.RBTtipo_2 = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RBTtipo_1 = New System.Windows.Forms.RadioButton()
        Me.CMBregione = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXBid_infra = New System.Windows.Forms.TextBox()
        Me.LBLtipoinfra = New System.Windows.Forms.Label()
        Me.TXBistat1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBistat2 = New System.Windows.Forms.TextBox()
        Me.TXBistat4 = New System.Windows.Forms.TextBox()
        Me.TXBistat3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CMBprovincia = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMBlocalità = New System.Windows.Forms.ComboBox()
        Me.CMBcomune = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TXBelem_5 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.RBTalluvio_sì = New System.Windows.Forms.RadioButton()
        Me.RBTalluvio_no = New System.Windows.Forms.RadioButton()
        Me.CKBinst_5 = New System.Windows.Forms.CheckBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RBTr_4 = New System.Windows.Forms.RadioButton()
        Me.RBTr_1 = New System.Windows.Forms.RadioButton()
        Me.RBTr_2 = New System.Windows.Forms.RadioButton()
        Me.RBTr_3 = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RBTacque_1 = New System.Windows.Forms.RadioButton()
        Me.RBTacque_2 = New System.Windows.Forms.RadioButton()
        Me.RBTacque_3 = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RBTfalda_1 = New System.Windows.Forms.RadioButton()
        Me.RBTfalda_2 = New System.Windows.Forms.RadioButton()
        Me.RBTfalda_3 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RBTzona_1 = New System.Windows.Forms.RadioButton()
        Me.RBTzona_3 = New System.Windows.Forms.RadioButton()
        Me.RBTzona_2 = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RBTmorf_1 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_3 = New System.Windows.Forms.RadioButton()
        Me.RBTmorf_2 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RBTpav_1 = New System.Windows.Forms.RadioButton()
        Me.RBTpav_4 = New System.Windows.Forms.RadioButton()
        Me.RBTpav_2 = New System.Windows.Forms.RadioButton()
        Me.RBTpav_3 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RBTostacoli_1 = New System.Windows.Forms.RadioButton()
        Me.RBTostacoli_2 = New System.Windows.Forms.RadioButton()
        Me.RBTostacoli_3 = New System.Windows.Forms.RadioButton()
        Me.RBTostacoli_4 = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.LBLacq = New System.Windows.Forms.Label()
        Me.LBLfal = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.CKBlocal_1 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_3 = New System.Windows.Forms.CheckBox()
        Me.CKBlocal_2 = New System.Windows.Forms.CheckBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.CKBinst_4 = New System.Windows.Forms.CheckBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.CKBinst_3 = New System.Windows.Forms.CheckBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.CKBinst_2 = New System.Windows.Forms.CheckBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.CKBinst_1 = New System.Windows.Forms.CheckBox()
        Me.LBLtip = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LBLzon = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.TXBelem_4 = New System.Windows.Forms.TextBox()
        Me.TXBelem_2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXBelem_3 = New System.Windows.Forms.TextBox()
        Me.TXBelem_1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TXBn_manuf = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TXBn_aggreg = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.CKBubi_1 = New System.Windows.Forms.CheckBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.CKBubi_2 = New System.Windows.Forms.CheckBox()
        Me.TXBpendenza = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LBLmorf = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LBLost_dis = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LBLpav_per = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TXBlar_max = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TXBlar_min = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TXBlungh = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TXBlungh_2 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.CKBstrade1 = New System.Windows.Forms.CheckBox()
        Me.CKBstrade3 = New System.Windows.Forms.CheckBox()
        Me.CKBstrade5 = New System.Windows.Forms.CheckBox()
        Me.CKBstrade2 = New System.Windows.Forms.CheckBox()
        Me.CKBstrade4 = New System.Windows.Forms.CheckBox()
        Me.CKBstrade6 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.BTTstampa = New System.Windows.Forms.Button()
        Me.BTTsalva = New System.Windows.Forms.Button()
        Me.TXBid_ac = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TXBid_ac_m = New System.Windows.Forms.TextBox()
        Me.TXBcheck = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(3, 185)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1236, 31)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(11, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sezione 1 - IDENTIFICATIVI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(837, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Cod Istat"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.DTPdata)
        Me.Panel2.Controls.Add(Me.RBTtipo_2)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.RBTtipo_1)
        Me.Panel2.Controls.Add(Me.CMBregione)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.TXBid_infra)
        Me.Panel2.Controls.Add(Me.LBLtipoinfra)
        Me.Panel2.Controls.Add(Me.TXBistat1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.TXBistat2)
        Me.Panel2.Controls.Add(Me.TXBistat4)
        Me.Panel2.Controls.Add(Me.TXBistat3)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.CMBprovincia)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.CMBlocalità)
        Me.Panel2.Controls.Add(Me.CMBcomune)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.ShapeContainer2)
        Me.Panel2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(3, 215)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1236, 278)
        Me.Panel2.TabIndex = 2
        '
        'Label41
        '
        Me.Label41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(41, 246)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(209, 20)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "Mappa in allegato (vedi retro)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(13, 246)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(17, 19)
        Me.Label40.TabIndex = 27
        Me.Label40.Text = "7"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(41, 197)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(206, 40)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Identificativo infrastrutture di " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accessibilità/Connessione"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPdata
        '
        Me.DTPdata.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPdata.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPdata.Location = New System.Drawing.Point(396, 6)
        Me.DTPdata.Margin = New System.Windows.Forms.Padding(4)
        Me.DTPdata.MinDate = New Date(2011, 12, 1, 0, 0, 0, 0)
        Me.DTPdata.Name = "DTPdata"
        Me.DTPdata.Size = New System.Drawing.Size(384, 27)
        Me.DTPdata.TabIndex = 2
        Me.DTPdata.Value = New Date(2014, 1, 13, 0, 0, 0, 0)
        '
        'RBTtipo_2
        '
        Me.RBTtipo_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RBTtipo_2.AutoSize = True
        Me.RBTtipo_2.BackColor = System.Drawing.Color.Transparent
        Me.RBTtipo_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTtipo_2.Location = New System.Drawing.Point(577, 164)
        Me.RBTtipo_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBTtipo_2.Name = "RBTtipo_2"
        Me.RBTtipo_2.Size = New System.Drawing.Size(113, 24)
        Me.RBTtipo_2.TabIndex = 23
        Me.RBTtipo_2.TabStop = True
        Me.RBTtipo_2.Text = "Connessione"
        Me.RBTtipo_2.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 135)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 19)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "4"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBTtipo_1
        '
        Me.RBTtipo_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RBTtipo_1.AutoSize = True
        Me.RBTtipo_1.BackColor = System.Drawing.Color.Transparent
        Me.RBTtipo_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTtipo_1.Location = New System.Drawing.Point(396, 164)
        Me.RBTtipo_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBTtipo_1.Name = "RBTtipo_1"
        Me.RBTtipo_1.Size = New System.Drawing.Size(112, 24)
        Me.RBTtipo_1.TabIndex = 22
        Me.RBTtipo_1.TabStop = True
        Me.RBTtipo_1.Text = "Accessibilità"
        Me.RBTtipo_1.UseVisualStyleBackColor = False
        '
        'CMBregione
        '
        Me.CMBregione.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CMBregione.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMBregione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CMBregione.BackColor = System.Drawing.SystemColors.Window
        Me.CMBregione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBregione.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBregione.FormattingEnabled = True
        Me.CMBregione.Location = New System.Drawing.Point(396, 37)
        Me.CMBregione.Margin = New System.Windows.Forms.Padding(0)
        Me.CMBregione.Name = "CMBregione"
        Me.CMBregione.Size = New System.Drawing.Size(384, 28)
        Me.CMBregione.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(41, 135)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 20)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Località abitata"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 166)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 19)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "5"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBid_infra
        '
        Me.TXBid_infra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBid_infra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBid_infra.Location = New System.Drawing.Point(396, 198)
        Me.TXBid_infra.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBid_infra.MaxLength = 10
        Me.TXBid_infra.Name = "TXBid_infra"
        Me.TXBid_infra.Size = New System.Drawing.Size(384, 27)
        Me.TXBid_infra.TabIndex = 26
        Me.TXBid_infra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LBLtipoinfra
        '
        Me.LBLtipoinfra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLtipoinfra.AutoSize = True
        Me.LBLtipoinfra.BackColor = System.Drawing.Color.Transparent
        Me.LBLtipoinfra.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLtipoinfra.Location = New System.Drawing.Point(41, 166)
        Me.LBLtipoinfra.Margin = New System.Windows.Forms.Padding(0)
        Me.LBLtipoinfra.Name = "LBLtipoinfra"
        Me.LBLtipoinfra.Size = New System.Drawing.Size(128, 20)
        Me.LBLtipoinfra.TabIndex = 21
        Me.LBLtipoinfra.Text = "Tipo infrastruttura"
        Me.LBLtipoinfra.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBistat1
        '
        Me.TXBistat1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBistat1.BackColor = System.Drawing.SystemColors.Window
        Me.TXBistat1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBistat1.Location = New System.Drawing.Point(841, 37)
        Me.TXBistat1.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBistat1.Name = "TXBistat1"
        Me.TXBistat1.ReadOnly = True
        Me.TXBistat1.Size = New System.Drawing.Size(132, 27)
        Me.TXBistat1.TabIndex = 7
        Me.TXBistat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 197)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 19)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBistat2
        '
        Me.TXBistat2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBistat2.BackColor = System.Drawing.SystemColors.Window
        Me.TXBistat2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBistat2.Location = New System.Drawing.Point(841, 68)
        Me.TXBistat2.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBistat2.Name = "TXBistat2"
        Me.TXBistat2.ReadOnly = True
        Me.TXBistat2.Size = New System.Drawing.Size(132, 27)
        Me.TXBistat2.TabIndex = 11
        Me.TXBistat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXBistat4
        '
        Me.TXBistat4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBistat4.BackColor = System.Drawing.SystemColors.Window
        Me.TXBistat4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBistat4.Location = New System.Drawing.Point(841, 129)
        Me.TXBistat4.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBistat4.Name = "TXBistat4"
        Me.TXBistat4.ReadOnly = True
        Me.TXBistat4.Size = New System.Drawing.Size(132, 27)
        Me.TXBistat4.TabIndex = 19
        Me.TXBistat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXBistat3
        '
        Me.TXBistat3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBistat3.BackColor = System.Drawing.SystemColors.Window
        Me.TXBistat3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBistat3.Location = New System.Drawing.Point(841, 98)
        Me.TXBistat3.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBistat3.Name = "TXBistat3"
        Me.TXBistat3.ReadOnly = True
        Me.TXBistat3.Size = New System.Drawing.Size(132, 27)
        Me.TXBistat3.TabIndex = 15
        Me.TXBistat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 105)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 19)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "3"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMBprovincia
        '
        Me.CMBprovincia.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMBprovincia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CMBprovincia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBprovincia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBprovincia.FormattingEnabled = True
        Me.CMBprovincia.Location = New System.Drawing.Point(396, 68)
        Me.CMBprovincia.Margin = New System.Windows.Forms.Padding(0)
        Me.CMBprovincia.Name = "CMBprovincia"
        Me.CMBprovincia.Size = New System.Drawing.Size(384, 28)
        Me.CMBprovincia.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(41, 105)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 20)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Comune"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMBlocalità
        '
        Me.CMBlocalità.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMBlocalità.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CMBlocalità.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBlocalità.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBlocalità.FormattingEnabled = True
        Me.CMBlocalità.Location = New System.Drawing.Point(396, 129)
        Me.CMBlocalità.Margin = New System.Windows.Forms.Padding(0)
        Me.CMBlocalità.Name = "CMBlocalità"
        Me.CMBlocalità.Size = New System.Drawing.Size(384, 28)
        Me.CMBlocalità.TabIndex = 18
        '
        'CMBcomune
        '
        Me.CMBcomune.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMBcomune.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CMBcomune.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBcomune.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBcomune.FormattingEnabled = True
        Me.CMBcomune.Location = New System.Drawing.Point(396, 98)
        Me.CMBcomune.Margin = New System.Windows.Forms.Padding(0)
        Me.CMBcomune.Name = "CMBcomune"
        Me.CMBcomune.Size = New System.Drawing.Size(384, 28)
        Me.CMBcomune.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(41, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Data compilazione"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 43)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 19)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 74)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 19)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(41, 43)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 20)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Regione"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(41, 74)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 20)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Provincia"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape16})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1236, 278)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape16
        '
        Me.LineShape16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape16.BorderColor = System.Drawing.Color.Green
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 0
        Me.LineShape16.X2 = 1236
        Me.LineShape16.Y1 = 277
        Me.LineShape16.Y2 = 277
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Panel3.Controls.Add(Me.TXBelem_5)
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel3.Controls.Add(Me.Label45)
        Me.Panel3.Controls.Add(Me.Label112)
        Me.Panel3.Controls.Add(Me.Label114)
        Me.Panel3.Controls.Add(Me.Panel23)
        Me.Panel3.Controls.Add(Me.CKBinst_5)
        Me.Panel3.Controls.Add(Me.Label111)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Panel11)
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.LBLacq)
        Me.Panel3.Controls.Add(Me.LBLfal)
        Me.Panel3.Controls.Add(Me.Label96)
        Me.Panel3.Controls.Add(Me.Label101)
        Me.Panel3.Controls.Add(Me.Label100)
        Me.Panel3.Controls.Add(Me.Label97)
        Me.Panel3.Controls.Add(Me.CKBlocal_1)
        Me.Panel3.Controls.Add(Me.CKBlocal_3)
        Me.Panel3.Controls.Add(Me.CKBlocal_2)
        Me.Panel3.Controls.Add(Me.Label113)
        Me.Panel3.Controls.Add(Me.CKBinst_4)
        Me.Panel3.Controls.Add(Me.Label94)
        Me.Panel3.Controls.Add(Me.CKBinst_3)
        Me.Panel3.Controls.Add(Me.Label99)
        Me.Panel3.Controls.Add(Me.Label98)
        Me.Panel3.Controls.Add(Me.CKBinst_2)
        Me.Panel3.Controls.Add(Me.Label95)
        Me.Panel3.Controls.Add(Me.CKBinst_1)
        Me.Panel3.Controls.Add(Me.LBLtip)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.LBLzon)
        Me.Panel3.Controls.Add(Me.Label90)
        Me.Panel3.Controls.Add(Me.TXBelem_4)
        Me.Panel3.Controls.Add(Me.TXBelem_2)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.TXBelem_3)
        Me.Panel3.Controls.Add(Me.TXBelem_1)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label60)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.Label48)
        Me.Panel3.Controls.Add(Me.Label47)
        Me.Panel3.Controls.Add(Me.TXBn_manuf)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.TXBn_aggreg)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.Label88)
        Me.Panel3.Controls.Add(Me.Label86)
        Me.Panel3.Controls.Add(Me.CKBubi_1)
        Me.Panel3.Controls.Add(Me.Label89)
        Me.Panel3.Controls.Add(Me.CKBubi_2)
        Me.Panel3.Controls.Add(Me.TXBpendenza)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.LBLmorf)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.LBLost_dis)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.LBLpav_per)
        Me.Panel3.Controls.Add(Me.Label71)
        Me.Panel3.Controls.Add(Me.TXBlar_max)
        Me.Panel3.Controls.Add(Me.Label72)
        Me.Panel3.Controls.Add(Me.Label74)
        Me.Panel3.Controls.Add(Me.TXBlar_min)
        Me.Panel3.Controls.Add(Me.Label73)
        Me.Panel3.Controls.Add(Me.Label75)
        Me.Panel3.Controls.Add(Me.Label76)
        Me.Panel3.Controls.Add(Me.TXBlungh)
        Me.Panel3.Controls.Add(Me.Label77)
        Me.Panel3.Controls.Add(Me.Label78)
        Me.Panel3.Controls.Add(Me.TXBlungh_2)
        Me.Panel3.Controls.Add(Me.Label79)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Controls.Add(Me.Label50)
        Me.Panel3.Controls.Add(Me.Label51)
        Me.Panel3.Controls.Add(Me.CKBstrade1)
        Me.Panel3.Controls.Add(Me.CKBstrade3)
        Me.Panel3.Controls.Add(Me.CKBstrade5)
        Me.Panel3.Controls.Add(Me.CKBstrade2)
        Me.Panel3.Controls.Add(Me.CKBstrade4)
        Me.Panel3.Controls.Add(Me.CKBstrade6)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.ShapeContainer1)
        Me.Panel3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(3, 529)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1236, 906)
        Me.Panel3.TabIndex = 4
        '
        'TXBelem_5
        '
        Me.TXBelem_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBelem_5.Location = New System.Drawing.Point(1155, 539)
        Me.TXBelem_5.Margin = New System.Windows.Forms.Padding(4)
        Me.TXBelem_5.MaxLength = 4
        Me.TXBelem_5.Name = "TXBelem_5"
        Me.TXBelem_5.Size = New System.Drawing.Size(65, 27)
        Me.TXBelem_5.TabIndex = 52
        Me.TXBelem_5.Text = "0"
        Me.TXBelem_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(1041, 544)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(33, 19)
        Me.Label44.TabIndex = 49
        Me.Label44.Text = "25b"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(1083, 544)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 20)
        Me.Label45.TabIndex = 50
        Me.Label45.Text = "Muri"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(907, 879)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(25, 19)
        Me.Label112.TabIndex = 96
        Me.Label112.Text = "42"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label114
        '
        Me.Label114.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(935, 879)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(129, 20)
        Me.Label114.TabIndex = 97
        Me.Label114.Text = "Area alluvionabile"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Controls.Add(Me.RBTalluvio_sì)
        Me.Panel23.Controls.Add(Me.RBTalluvio_no)
        Me.Panel23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel23.Location = New System.Drawing.Point(1081, 870)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(147, 33)
        Me.Panel23.TabIndex = 98
        '
        'RBTalluvio_sì
        '
        Me.RBTalluvio_sì.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTalluvio_sì.AutoSize = True
        Me.RBTalluvio_sì.BackColor = System.Drawing.Color.Transparent
        Me.RBTalluvio_sì.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTalluvio_sì.Location = New System.Drawing.Point(15, 6)
        Me.RBTalluvio_sì.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTalluvio_sì.Name = "RBTalluvio_sì"
        Me.RBTalluvio_sì.Size = New System.Drawing.Size(40, 23)
        Me.RBTalluvio_sì.TabIndex = 0
        Me.RBTalluvio_sì.TabStop = True
        Me.RBTalluvio_sì.Text = "Sì"
        Me.RBTalluvio_sì.UseVisualStyleBackColor = False
        '
        'RBTalluvio_no
        '
        Me.RBTalluvio_no.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTalluvio_no.AutoSize = True
        Me.RBTalluvio_no.BackColor = System.Drawing.Color.Transparent
        Me.RBTalluvio_no.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTalluvio_no.Location = New System.Drawing.Point(92, 6)
        Me.RBTalluvio_no.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTalluvio_no.Name = "RBTalluvio_no"
        Me.RBTalluvio_no.Size = New System.Drawing.Size(48, 23)
        Me.RBTalluvio_no.TabIndex = 1
        Me.RBTalluvio_no.TabStop = True
        Me.RBTalluvio_no.Text = "No"
        Me.RBTalluvio_no.UseVisualStyleBackColor = False
        '
        'CKBinst_5
        '
        Me.CKBinst_5.AutoSize = True
        Me.CKBinst_5.BackColor = System.Drawing.Color.Transparent
        Me.CKBinst_5.Enabled = False
        Me.CKBinst_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CKBinst_5.Location = New System.Drawing.Point(1068, 730)
        Me.CKBinst_5.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBinst_5.Name = "CKBinst_5"
        Me.CKBinst_5.Size = New System.Drawing.Size(151, 24)
        Me.CKBinst_5.TabIndex = 78
        Me.CKBinst_5.Text = "Cavità sotterranee"
        Me.CKBinst_5.UseVisualStyleBackColor = False
        '
        'Label111
        '
        Me.Label111.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(1041, 730)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(25, 19)
        Me.Label111.TabIndex = 77
        Me.Label111.Text = "35"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(13, 878)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(25, 19)
        Me.Label39.TabIndex = 93
        Me.Label39.Text = "41"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(13, 841)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 19)
        Me.Label38.TabIndex = 90
        Me.Label38.Text = "40"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(13, 804)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 19)
        Me.Label37.TabIndex = 86
        Me.Label37.Text = "39"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.RBTr_4)
        Me.Panel11.Controls.Add(Me.RBTr_1)
        Me.Panel11.Controls.Add(Me.RBTr_2)
        Me.Panel11.Controls.Add(Me.RBTr_3)
        Me.Panel11.Location = New System.Drawing.Point(476, 873)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(417, 27)
        Me.Panel11.TabIndex = 95
        '
        'RBTr_4
        '
        Me.RBTr_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTr_4.AutoSize = True
        Me.RBTr_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTr_4.Location = New System.Drawing.Point(333, 2)
        Me.RBTr_4.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTr_4.Name = "RBTr_4"
        Me.RBTr_4.Size = New System.Drawing.Size(47, 24)
        Me.RBTr_4.TabIndex = 3
        Me.RBTr_4.Text = "R4"
        Me.RBTr_4.UseVisualStyleBackColor = True
        '
        'RBTr_1
        '
        Me.RBTr_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTr_1.AutoSize = True
        Me.RBTr_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTr_1.Location = New System.Drawing.Point(12, 1)
        Me.RBTr_1.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTr_1.Name = "RBTr_1"
        Me.RBTr_1.Size = New System.Drawing.Size(47, 24)
        Me.RBTr_1.TabIndex = 0
        Me.RBTr_1.Text = "R1"
        Me.RBTr_1.UseVisualStyleBackColor = True
        '
        'RBTr_2
        '
        Me.RBTr_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTr_2.AutoSize = True
        Me.RBTr_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTr_2.Location = New System.Drawing.Point(133, 1)
        Me.RBTr_2.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTr_2.Name = "RBTr_2"
        Me.RBTr_2.Size = New System.Drawing.Size(47, 24)
        Me.RBTr_2.TabIndex = 1
        Me.RBTr_2.Text = "R2"
        Me.RBTr_2.UseVisualStyleBackColor = True
        '
        'RBTr_3
        '
        Me.RBTr_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTr_3.AutoSize = True
        Me.RBTr_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTr_3.Location = New System.Drawing.Point(248, 1)
        Me.RBTr_3.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTr_3.Name = "RBTr_3"
        Me.RBTr_3.Size = New System.Drawing.Size(47, 24)
        Me.RBTr_3.TabIndex = 2
        Me.RBTr_3.Text = "R3"
        Me.RBTr_3.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.RBTacque_1)
        Me.Panel10.Controls.Add(Me.RBTacque_2)
        Me.Panel10.Controls.Add(Me.RBTacque_3)
        Me.Panel10.Location = New System.Drawing.Point(476, 834)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(709, 32)
        Me.Panel10.TabIndex = 92
        '
        'RBTacque_1
        '
        Me.RBTacque_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTacque_1.AutoSize = True
        Me.RBTacque_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacque_1.Location = New System.Drawing.Point(12, 4)
        Me.RBTacque_1.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTacque_1.Name = "RBTacque_1"
        Me.RBTacque_1.Size = New System.Drawing.Size(77, 24)
        Me.RBTacque_1.TabIndex = 0
        Me.RBTacque_1.Text = "Assenti"
        Me.RBTacque_1.UseVisualStyleBackColor = True
        '
        'RBTacque_2
        '
        Me.RBTacque_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTacque_2.AutoSize = True
        Me.RBTacque_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacque_2.Location = New System.Drawing.Point(133, 4)
        Me.RBTacque_2.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTacque_2.Name = "RBTacque_2"
        Me.RBTacque_2.Size = New System.Drawing.Size(177, 24)
        Me.RBTacque_2.TabIndex = 1
        Me.RBTacque_2.Text = "Ruscellamento diffuso"
        Me.RBTacque_2.UseVisualStyleBackColor = True
        '
        'RBTacque_3
        '
        Me.RBTacque_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTacque_3.AutoSize = True
        Me.RBTacque_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTacque_3.Location = New System.Drawing.Point(333, 4)
        Me.RBTacque_3.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTacque_3.Name = "RBTacque_3"
        Me.RBTacque_3.Size = New System.Drawing.Size(210, 24)
        Me.RBTacque_3.TabIndex = 2
        Me.RBTacque_3.Text = "Ruscellamento concentrato"
        Me.RBTacque_3.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.RBTfalda_1)
        Me.Panel9.Controls.Add(Me.RBTfalda_2)
        Me.Panel9.Controls.Add(Me.RBTfalda_3)
        Me.Panel9.Location = New System.Drawing.Point(476, 801)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(709, 25)
        Me.Panel9.TabIndex = 89
        '
        'RBTfalda_1
        '
        Me.RBTfalda_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTfalda_1.AutoSize = True
        Me.RBTfalda_1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfalda_1.Location = New System.Drawing.Point(12, 1)
        Me.RBTfalda_1.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTfalda_1.Name = "RBTfalda_1"
        Me.RBTfalda_1.Size = New System.Drawing.Size(78, 23)
        Me.RBTfalda_1.TabIndex = 0
        Me.RBTfalda_1.Text = "Assente"
        Me.RBTfalda_1.UseVisualStyleBackColor = True
        '
        'RBTfalda_2
        '
        Me.RBTfalda_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTfalda_2.AutoSize = True
        Me.RBTfalda_2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfalda_2.Location = New System.Drawing.Point(133, 1)
        Me.RBTfalda_2.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTfalda_2.Name = "RBTfalda_2"
        Me.RBTfalda_2.Size = New System.Drawing.Size(77, 23)
        Me.RBTfalda_2.TabIndex = 1
        Me.RBTfalda_2.Text = "Freatica"
        Me.RBTfalda_2.UseVisualStyleBackColor = True
        '
        'RBTfalda_3
        '
        Me.RBTfalda_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTfalda_3.AutoSize = True
        Me.RBTfalda_3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTfalda_3.Location = New System.Drawing.Point(333, 1)
        Me.RBTfalda_3.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTfalda_3.Name = "RBTfalda_3"
        Me.RBTfalda_3.Size = New System.Drawing.Size(87, 23)
        Me.RBTfalda_3.TabIndex = 2
        Me.RBTfalda_3.Text = "Artesiana"
        Me.RBTfalda_3.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.RBTzona_1)
        Me.Panel8.Controls.Add(Me.RBTzona_3)
        Me.Panel8.Controls.Add(Me.RBTzona_2)
        Me.Panel8.Location = New System.Drawing.Point(541, 687)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(664, 32)
        Me.Panel8.TabIndex = 67
        '
        'RBTzona_1
        '
        Me.RBTzona_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTzona_1.AutoSize = True
        Me.RBTzona_1.BackColor = System.Drawing.Color.Transparent
        Me.RBTzona_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTzona_1.Location = New System.Drawing.Point(68, 4)
        Me.RBTzona_1.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTzona_1.Name = "RBTzona_1"
        Me.RBTzona_1.Size = New System.Drawing.Size(76, 24)
        Me.RBTzona_1.TabIndex = 0
        Me.RBTzona_1.Text = "Stabile"
        Me.RBTzona_1.UseVisualStyleBackColor = False
        '
        'RBTzona_3
        '
        Me.RBTzona_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTzona_3.AutoSize = True
        Me.RBTzona_3.BackColor = System.Drawing.Color.Transparent
        Me.RBTzona_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTzona_3.Location = New System.Drawing.Point(496, 5)
        Me.RBTzona_3.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTzona_3.Name = "RBTzona_3"
        Me.RBTzona_3.Size = New System.Drawing.Size(86, 24)
        Me.RBTzona_3.TabIndex = 2
        Me.RBTzona_3.Text = "Instabile"
        Me.RBTzona_3.UseVisualStyleBackColor = False
        '
        'RBTzona_2
        '
        Me.RBTzona_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTzona_2.AutoSize = True
        Me.RBTzona_2.BackColor = System.Drawing.Color.Transparent
        Me.RBTzona_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTzona_2.Location = New System.Drawing.Point(252, 4)
        Me.RBTzona_2.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTzona_2.Name = "RBTzona_2"
        Me.RBTzona_2.Size = New System.Drawing.Size(202, 24)
        Me.RBTzona_2.TabIndex = 1
        Me.RBTzona_2.Text = "Stabile con amplificazioni"
        Me.RBTzona_2.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.RBTmorf_1)
        Me.Panel7.Controls.Add(Me.RBTmorf_3)
        Me.Panel7.Controls.Add(Me.RBTmorf_2)
        Me.Panel7.Location = New System.Drawing.Point(236, 614)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(663, 28)
        Me.Panel7.TabIndex = 58
        '
        'RBTmorf_1
        '
        Me.RBTmorf_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTmorf_1.AutoSize = True
        Me.RBTmorf_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTmorf_1.Location = New System.Drawing.Point(9, 1)
        Me.RBTmorf_1.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTmorf_1.Name = "RBTmorf_1"
        Me.RBTmorf_1.Size = New System.Drawing.Size(117, 24)
        Me.RBTmorf_1.TabIndex = 0
        Me.RBTmorf_1.Text = "Pianeggiante"
        Me.RBTmorf_1.UseVisualStyleBackColor = True
        '
        'RBTmorf_3
        '
        Me.RBTmorf_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTmorf_3.AutoSize = True
        Me.RBTmorf_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTmorf_3.Location = New System.Drawing.Point(457, 1)
        Me.RBTmorf_3.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTmorf_3.Name = "RBTmorf_3"
        Me.RBTmorf_3.Size = New System.Drawing.Size(179, 24)
        Me.RBTmorf_3.TabIndex = 2
        Me.RBTmorf_3.Text = "Su forte pendio (>30°)"
        Me.RBTmorf_3.UseVisualStyleBackColor = True
        '
        'RBTmorf_2
        '
        Me.RBTmorf_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTmorf_2.AutoSize = True
        Me.RBTmorf_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTmorf_2.Location = New System.Drawing.Point(192, 1)
        Me.RBTmorf_2.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTmorf_2.Name = "RBTmorf_2"
        Me.RBTmorf_2.Size = New System.Drawing.Size(221, 24)
        Me.RBTmorf_2.TabIndex = 1
        Me.RBTmorf_2.Text = "Su leggero pendio (15°÷30°)"
        Me.RBTmorf_2.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.RBTpav_1)
        Me.Panel6.Controls.Add(Me.RBTpav_4)
        Me.Panel6.Controls.Add(Me.RBTpav_2)
        Me.Panel6.Controls.Add(Me.RBTpav_3)
        Me.Panel6.Location = New System.Drawing.Point(357, 203)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(667, 108)
        Me.Panel6.TabIndex = 29
        '
        'RBTpav_1
        '
        Me.RBTpav_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTpav_1.AutoSize = True
        Me.RBTpav_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpav_1.Location = New System.Drawing.Point(13, 4)
        Me.RBTpav_1.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTpav_1.Name = "RBTpav_1"
        Me.RBTpav_1.Size = New System.Drawing.Size(324, 24)
        Me.RBTpav_1.TabIndex = 0
        Me.RBTpav_1.Text = "Asfaltata o pavimentata in buone condizioni"
        Me.RBTpav_1.UseVisualStyleBackColor = True
        '
        'RBTpav_4
        '
        Me.RBTpav_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTpav_4.AutoSize = True
        Me.RBTpav_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpav_4.Location = New System.Drawing.Point(13, 81)
        Me.RBTpav_4.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTpav_4.Name = "RBTpav_4"
        Me.RBTpav_4.Size = New System.Drawing.Size(525, 24)
        Me.RBTpav_4.TabIndex = 3
        Me.RBTpav_4.Text = "Percorribilità carrabile ridotta per tracciato, sezione, fondo o unico accesso"
        Me.RBTpav_4.UseVisualStyleBackColor = True
        '
        'RBTpav_2
        '
        Me.RBTpav_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTpav_2.AutoSize = True
        Me.RBTpav_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpav_2.Location = New System.Drawing.Point(13, 30)
        Me.RBTpav_2.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTpav_2.Name = "RBTpav_2"
        Me.RBTpav_2.Size = New System.Drawing.Size(326, 24)
        Me.RBTpav_2.TabIndex = 1
        Me.RBTpav_2.Text = "Asfaltata o pavimentata in cattive condizioni"
        Me.RBTpav_2.UseVisualStyleBackColor = True
        '
        'RBTpav_3
        '
        Me.RBTpav_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTpav_3.AutoSize = True
        Me.RBTpav_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTpav_3.Location = New System.Drawing.Point(13, 55)
        Me.RBTpav_3.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTpav_3.Name = "RBTpav_3"
        Me.RBTpav_3.Size = New System.Drawing.Size(437, 24)
        Me.RBTpav_3.TabIndex = 2
        Me.RBTpav_3.Text = "Strada bianca in buone condizioni o pavimentata accidentata"
        Me.RBTpav_3.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.RBTostacoli_1)
        Me.Panel5.Controls.Add(Me.RBTostacoli_2)
        Me.Panel5.Controls.Add(Me.RBTostacoli_3)
        Me.Panel5.Controls.Add(Me.RBTostacoli_4)
        Me.Panel5.Location = New System.Drawing.Point(352, 319)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(676, 107)
        Me.Panel5.TabIndex = 32
        '
        'RBTostacoli_1
        '
        Me.RBTostacoli_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTostacoli_1.AutoSize = True
        Me.RBTostacoli_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTostacoli_1.Location = New System.Drawing.Point(19, 2)
        Me.RBTostacoli_1.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTostacoli_1.Name = "RBTostacoli_1"
        Me.RBTostacoli_1.Size = New System.Drawing.Size(417, 24)
        Me.RBTostacoli_1.TabIndex = 0
        Me.RBTostacoli_1.Text = "Discontinuità di tracciato o di sezione assenti o molto lievi"
        Me.RBTostacoli_1.UseVisualStyleBackColor = True
        '
        'RBTostacoli_2
        '
        Me.RBTostacoli_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTostacoli_2.AutoSize = True
        Me.RBTostacoli_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTostacoli_2.Location = New System.Drawing.Point(19, 28)
        Me.RBTostacoli_2.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTostacoli_2.Name = "RBTostacoli_2"
        Me.RBTostacoli_2.Size = New System.Drawing.Size(569, 24)
        Me.RBTostacoli_2.TabIndex = 1
        Me.RBTostacoli_2.Text = "Discontinuità moderate di tracciato o di sezione (curve strette, lievi strettoie, " &
    "ecc.)"
        Me.RBTostacoli_2.UseVisualStyleBackColor = True
        '
        'RBTostacoli_3
        '
        Me.RBTostacoli_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTostacoli_3.AutoSize = True
        Me.RBTostacoli_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTostacoli_3.Location = New System.Drawing.Point(19, 54)
        Me.RBTostacoli_3.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTostacoli_3.Name = "RBTostacoli_3"
        Me.RBTostacoli_3.Size = New System.Drawing.Size(502, 24)
        Me.RBTostacoli_3.TabIndex = 2
        Me.RBTostacoli_3.Text = "Discontinuità elevate di tracciato o sezione, passaggi a livello, scalinate"
        Me.RBTostacoli_3.UseVisualStyleBackColor = True
        '
        'RBTostacoli_4
        '
        Me.RBTostacoli_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RBTostacoli_4.AutoSize = True
        Me.RBTostacoli_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTostacoli_4.Location = New System.Drawing.Point(19, 80)
        Me.RBTostacoli_4.Margin = New System.Windows.Forms.Padding(4)
        Me.RBTostacoli_4.Name = "RBTostacoli_4"
        Me.RBTostacoli_4.Size = New System.Drawing.Size(520, 24)
        Me.RBTostacoli_4.TabIndex = 3
        Me.RBTostacoli_4.Text = "Interruzione del percorso (strada a fondo chiuso / unico accesso carrabile)"
        Me.RBTostacoli_4.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(240, 878)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(81, 20)
        Me.Label32.TabIndex = 94
        Me.Label32.Text = "Rischio PAI"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLacq
        '
        Me.LBLacq.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLacq.AutoSize = True
        Me.LBLacq.BackColor = System.Drawing.Color.Transparent
        Me.LBLacq.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLacq.Location = New System.Drawing.Point(240, 841)
        Me.LBLacq.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBLacq.Name = "LBLacq"
        Me.LBLacq.Size = New System.Drawing.Size(127, 20)
        Me.LBLacq.TabIndex = 91
        Me.LBLacq.Text = "Acque superficiali"
        Me.LBLacq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLfal
        '
        Me.LBLfal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLfal.AutoSize = True
        Me.LBLfal.BackColor = System.Drawing.Color.Transparent
        Me.LBLfal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLfal.Location = New System.Drawing.Point(240, 804)
        Me.LBLfal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBLfal.Name = "LBLfal"
        Me.LBLfal.Size = New System.Drawing.Size(44, 20)
        Me.LBLfal.TabIndex = 88
        Me.LBLfal.Text = "Falda"
        Me.LBLfal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(240, 767)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(144, 20)
        Me.Label96.TabIndex = 79
        Me.Label96.Text = "Localizzazione frana"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(461, 767)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(25, 19)
        Me.Label101.TabIndex = 80
        Me.Label101.Text = "36"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label100
        '
        Me.Label100.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(824, 767)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(25, 19)
        Me.Label100.TabIndex = 82
        Me.Label100.Text = "37"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label97
        '
        Me.Label97.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(1041, 767)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(25, 19)
        Me.Label97.TabIndex = 84
        Me.Label97.Text = "38"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CKBlocal_1
        '
        Me.CKBlocal_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBlocal_1.AutoSize = True
        Me.CKBlocal_1.BackColor = System.Drawing.Color.Transparent
        Me.CKBlocal_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBlocal_1.Location = New System.Drawing.Point(488, 766)
        Me.CKBlocal_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBlocal_1.Name = "CKBlocal_1"
        Me.CKBlocal_1.Size = New System.Drawing.Size(232, 24)
        Me.CKBlocal_1.TabIndex = 81
        Me.CKBlocal_1.Text = "Interferente con l’infrastruttura"
        Me.CKBlocal_1.UseVisualStyleBackColor = False
        '
        'CKBlocal_3
        '
        Me.CKBlocal_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBlocal_3.AutoSize = True
        Me.CKBlocal_3.BackColor = System.Drawing.Color.Transparent
        Me.CKBlocal_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBlocal_3.Location = New System.Drawing.Point(1068, 766)
        Me.CKBlocal_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBlocal_3.Name = "CKBlocal_3"
        Me.CKBlocal_3.Size = New System.Drawing.Size(76, 24)
        Me.CKBlocal_3.TabIndex = 85
        Me.CKBlocal_3.Text = "A valle"
        Me.CKBlocal_3.UseVisualStyleBackColor = False
        '
        'CKBlocal_2
        '
        Me.CKBlocal_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBlocal_2.AutoSize = True
        Me.CKBlocal_2.BackColor = System.Drawing.Color.Transparent
        Me.CKBlocal_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBlocal_2.Location = New System.Drawing.Point(851, 766)
        Me.CKBlocal_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBlocal_2.Name = "CKBlocal_2"
        Me.CKBlocal_2.Size = New System.Drawing.Size(88, 24)
        Me.CKBlocal_2.TabIndex = 83
        Me.CKBlocal_2.Text = "A monte"
        Me.CKBlocal_2.UseVisualStyleBackColor = False
        '
        'Label113
        '
        Me.Label113.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(41, 806)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(114, 40)
        Me.Label113.TabIndex = 87
        Me.Label113.Text = "GEOLOGIA/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IDROGEOLOGIA"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CKBinst_4
        '
        Me.CKBinst_4.AutoSize = True
        Me.CKBinst_4.BackColor = System.Drawing.Color.Transparent
        Me.CKBinst_4.Enabled = False
        Me.CKBinst_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_4.Location = New System.Drawing.Point(851, 729)
        Me.CKBinst_4.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBinst_4.Name = "CKBinst_4"
        Me.CKBinst_4.Size = New System.Drawing.Size(182, 24)
        Me.CKBinst_4.TabIndex = 76
        Me.CKBinst_4.Text = "Cedimenti differenziali"
        Me.CKBinst_4.UseVisualStyleBackColor = False
        '
        'Label94
        '
        Me.Label94.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(824, 730)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(25, 19)
        Me.Label94.TabIndex = 75
        Me.Label94.Text = "34"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CKBinst_3
        '
        Me.CKBinst_3.AutoSize = True
        Me.CKBinst_3.BackColor = System.Drawing.Color.Transparent
        Me.CKBinst_3.Enabled = False
        Me.CKBinst_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_3.Location = New System.Drawing.Point(637, 729)
        Me.CKBinst_3.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBinst_3.Name = "CKBinst_3"
        Me.CKBinst_3.Size = New System.Drawing.Size(182, 24)
        Me.CKBinst_3.TabIndex = 74
        Me.CKBinst_3.Text = "Faglia attiva e capace  "
        Me.CKBinst_3.UseVisualStyleBackColor = False
        '
        'Label99
        '
        Me.Label99.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(611, 730)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(25, 19)
        Me.Label99.TabIndex = 73
        Me.Label99.Text = "33"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label98
        '
        Me.Label98.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(461, 730)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(25, 19)
        Me.Label98.TabIndex = 71
        Me.Label98.Text = "32"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CKBinst_2
        '
        Me.CKBinst_2.AutoSize = True
        Me.CKBinst_2.BackColor = System.Drawing.Color.Transparent
        Me.CKBinst_2.Enabled = False
        Me.CKBinst_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_2.Location = New System.Drawing.Point(488, 729)
        Me.CKBinst_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBinst_2.Name = "CKBinst_2"
        Me.CKBinst_2.Size = New System.Drawing.Size(116, 24)
        Me.CKBinst_2.TabIndex = 72
        Me.CKBinst_2.Text = "Liquefazione"
        Me.CKBinst_2.UseVisualStyleBackColor = False
        '
        'Label95
        '
        Me.Label95.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(360, 730)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(25, 19)
        Me.Label95.TabIndex = 69
        Me.Label95.Text = "31"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CKBinst_1
        '
        Me.CKBinst_1.AutoSize = True
        Me.CKBinst_1.BackColor = System.Drawing.Color.Transparent
        Me.CKBinst_1.Enabled = False
        Me.CKBinst_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBinst_1.Location = New System.Drawing.Point(387, 729)
        Me.CKBinst_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBinst_1.Name = "CKBinst_1"
        Me.CKBinst_1.Size = New System.Drawing.Size(67, 24)
        Me.CKBinst_1.TabIndex = 70
        Me.CKBinst_1.Text = "Frana"
        Me.CKBinst_1.UseVisualStyleBackColor = False
        '
        'LBLtip
        '
        Me.LBLtip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LBLtip.AutoSize = True
        Me.LBLtip.BackColor = System.Drawing.Color.Transparent
        Me.LBLtip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLtip.Location = New System.Drawing.Point(240, 730)
        Me.LBLtip.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBLtip.Name = "LBLtip"
        Me.LBLtip.Size = New System.Drawing.Size(108, 20)
        Me.LBLtip.TabIndex = 68
        Me.LBLtip.Text = "Tipo instabilità"
        Me.LBLtip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(240, 693)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 19)
        Me.Label31.TabIndex = 65
        Me.Label31.Text = "30"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LBLzon
        '
        Me.LBLzon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LBLzon.AutoSize = True
        Me.LBLzon.BackColor = System.Drawing.Color.Transparent
        Me.LBLzon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLzon.Location = New System.Drawing.Point(275, 693)
        Me.LBLzon.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBLzon.Name = "LBLzon"
        Me.LBLzon.Size = New System.Drawing.Size(220, 20)
        Me.LBLzon.TabIndex = 66
        Me.LBLzon.Text = "Zona MS (condizione peggiore)"
        Me.LBLzon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(41, 702)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(139, 40)
        Me.Label90.TabIndex = 64
        Me.Label90.Text = "MICROZONAZIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SISMICA"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBelem_4
        '
        Me.TXBelem_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBelem_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBelem_4.Location = New System.Drawing.Point(924, 539)
        Me.TXBelem_4.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBelem_4.MaxLength = 4
        Me.TXBelem_4.Name = "TXBelem_4"
        Me.TXBelem_4.Size = New System.Drawing.Size(65, 27)
        Me.TXBelem_4.TabIndex = 51
        Me.TXBelem_4.Text = "0"
        Me.TXBelem_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXBelem_2
        '
        Me.TXBelem_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBelem_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBelem_2.Location = New System.Drawing.Point(924, 505)
        Me.TXBelem_2.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBelem_2.MaxLength = 4
        Me.TXBelem_2.Name = "TXBelem_2"
        Me.TXBelem_2.Size = New System.Drawing.Size(65, 27)
        Me.TXBelem_2.TabIndex = 45
        Me.TXBelem_2.Text = "0"
        Me.TXBelem_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(700, 544)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(195, 20)
        Me.Label30.TabIndex = 50
        Me.Label30.Text = "Ponti e viadotti attraversanti"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(667, 544)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 19)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "25"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(321, 544)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 19)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "24"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(667, 512)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 19)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "23"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBelem_3
        '
        Me.TXBelem_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBelem_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBelem_3.Location = New System.Drawing.Point(561, 539)
        Me.TXBelem_3.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBelem_3.MaxLength = 4
        Me.TXBelem_3.Name = "TXBelem_3"
        Me.TXBelem_3.Size = New System.Drawing.Size(65, 27)
        Me.TXBelem_3.TabIndex = 48
        Me.TXBelem_3.Text = "0"
        Me.TXBelem_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXBelem_1
        '
        Me.TXBelem_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBelem_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBelem_1.Location = New System.Drawing.Point(561, 505)
        Me.TXBelem_1.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBelem_1.MaxLength = 4
        Me.TXBelem_1.Name = "TXBelem_1"
        Me.TXBelem_1.Size = New System.Drawing.Size(65, 27)
        Me.TXBelem_1.TabIndex = 42
        Me.TXBelem_1.Text = "0"
        Me.TXBelem_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(321, 512)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(25, 19)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "22"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(357, 512)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(190, 20)
        Me.Label60.TabIndex = 41
        Me.Label60.Text = "Ferrovie in attraversamento"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(700, 512)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(109, 20)
        Me.Label57.TabIndex = 44
        Me.Label57.Text = "Ponti e viadotti"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(357, 544)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(182, 20)
        Me.Label59.TabIndex = 47
        Me.Label59.Text = "Tunnel artificiali o naturali"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(41, 526)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(192, 20)
        Me.Label48.TabIndex = 39
        Me.Label48.Text = "ELEMENTI CRITICI (numero)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(41, 471)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(412, 20)
        Me.Label47.TabIndex = 37
        Me.Label47.Text = "NUMERO UNITÀ STRUTTURALI ISOLATE INTERFERENTI (H>L)"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBn_manuf
        '
        Me.TXBn_manuf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBn_manuf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBn_manuf.Location = New System.Drawing.Point(561, 466)
        Me.TXBn_manuf.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBn_manuf.MaxLength = 4
        Me.TXBn_manuf.Name = "TXBn_manuf"
        Me.TXBn_manuf.Size = New System.Drawing.Size(100, 27)
        Me.TXBn_manuf.TabIndex = 38
        Me.TXBn_manuf.Text = "0"
        Me.TXBn_manuf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 581)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(25, 19)
        Me.Label36.TabIndex = 52
        Me.Label36.Text = "26"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label46
        '
        Me.Label46.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(41, 436)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(294, 20)
        Me.Label46.TabIndex = 34
        Me.Label46.Text = "NUMERO AGGREGATI INTERFERENTI (H>L)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBn_aggreg
        '
        Me.TXBn_aggreg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBn_aggreg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBn_aggreg.Location = New System.Drawing.Point(561, 430)
        Me.TXBn_aggreg.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBn_aggreg.MaxLength = 4
        Me.TXBn_aggreg.Name = "TXBn_aggreg"
        Me.TXBn_aggreg.Size = New System.Drawing.Size(100, 27)
        Me.TXBn_aggreg.TabIndex = 35
        Me.TXBn_aggreg.Text = "0"
        Me.TXBn_aggreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(13, 619)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 19)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "27"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label88
        '
        Me.Label88.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(44, 656)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(94, 20)
        Me.Label88.TabIndex = 59
        Me.Label88.Text = "UBICAZIONE"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(240, 656)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(25, 19)
        Me.Label86.TabIndex = 60
        Me.Label86.Text = "28"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CKBubi_1
        '
        Me.CKBubi_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBubi_1.AutoSize = True
        Me.CKBubi_1.BackColor = System.Drawing.Color.Transparent
        Me.CKBubi_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBubi_1.Location = New System.Drawing.Point(277, 655)
        Me.CKBubi_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBubi_1.Name = "CKBubi_1"
        Me.CKBubi_1.Size = New System.Drawing.Size(309, 24)
        Me.CKBubi_1.TabIndex = 61
        Me.CKBubi_1.Text = "Sotto versante incombente o forte pendio"
        Me.CKBubi_1.UseVisualStyleBackColor = False
        '
        'Label89
        '
        Me.Label89.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(628, 656)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(25, 19)
        Me.Label89.TabIndex = 62
        Me.Label89.Text = "29"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CKBubi_2
        '
        Me.CKBubi_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBubi_2.AutoSize = True
        Me.CKBubi_2.BackColor = System.Drawing.Color.Transparent
        Me.CKBubi_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBubi_2.Location = New System.Drawing.Point(660, 655)
        Me.CKBubi_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBubi_2.Name = "CKBubi_2"
        Me.CKBubi_2.Size = New System.Drawing.Size(272, 24)
        Me.CKBubi_2.TabIndex = 63
        Me.CKBubi_2.Text = "Sopra versante incombente o cresta "
        Me.CKBubi_2.UseVisualStyleBackColor = False
        '
        'TXBpendenza
        '
        Me.TXBpendenza.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBpendenza.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBpendenza.Location = New System.Drawing.Point(561, 578)
        Me.TXBpendenza.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBpendenza.MaxLength = 2
        Me.TXBpendenza.Name = "TXBpendenza"
        Me.TXBpendenza.Size = New System.Drawing.Size(65, 27)
        Me.TXBpendenza.TabIndex = 54
        Me.TXBpendenza.Text = "0"
        Me.TXBpendenza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(628, 581)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 20)
        Me.Label22.TabIndex = 55
        Me.Label22.Text = "°"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 471)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 19)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "21"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(41, 582)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(304, 20)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = "PENDENZA MASSIMA DELL’ASSE STRADALE"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 436)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 19)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "20"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LBLmorf
        '
        Me.LBLmorf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LBLmorf.AutoSize = True
        Me.LBLmorf.BackColor = System.Drawing.Color.Transparent
        Me.LBLmorf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLmorf.Location = New System.Drawing.Point(41, 619)
        Me.LBLmorf.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBLmorf.Name = "LBLmorf"
        Me.LBLmorf.Size = New System.Drawing.Size(101, 20)
        Me.LBLmorf.TabIndex = 57
        Me.LBLmorf.Text = "MORFOLOGIA"
        Me.LBLmorf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 321)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 19)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "19"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LBLost_dis
        '
        Me.LBLost_dis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LBLost_dis.AutoSize = True
        Me.LBLost_dis.BackColor = System.Drawing.Color.Transparent
        Me.LBLost_dis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLost_dis.Location = New System.Drawing.Point(41, 353)
        Me.LBLost_dis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBLost_dis.Name = "LBLost_dis"
        Me.LBLost_dis.Size = New System.Drawing.Size(223, 40)
        Me.LBLost_dis.TabIndex = 31
        Me.LBLost_dis.Text = "OSTACOLI E DISCONTINUITÀ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(condizione del tratto peggiore)"
        Me.LBLost_dis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 207)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 19)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "18"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LBLpav_per
        '
        Me.LBLpav_per.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LBLpav_per.AutoSize = True
        Me.LBLpav_per.BackColor = System.Drawing.Color.Transparent
        Me.LBLpav_per.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLpav_per.Location = New System.Drawing.Point(41, 229)
        Me.LBLpav_per.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBLpav_per.Name = "LBLpav_per"
        Me.LBLpav_per.Size = New System.Drawing.Size(258, 40)
        Me.LBLpav_per.TabIndex = 28
        Me.LBLpav_per.Text = "PAVIMENTAZIONE E PERCORRIBILITÀ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(condizione del tratto peggiore)"
        Me.LBLpav_per.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(41, 108)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(276, 28)
        Me.Label71.TabIndex = 14
        Me.Label71.Text = "LARGHEZZA SEZIONE STRADALE (m)                             "
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBlar_max
        '
        Me.TXBlar_max.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBlar_max.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBlar_max.Location = New System.Drawing.Point(455, 103)
        Me.TXBlar_max.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBlar_max.MaxLength = 4
        Me.TXBlar_max.Name = "TXBlar_max"
        Me.TXBlar_max.Size = New System.Drawing.Size(132, 27)
        Me.TXBlar_max.TabIndex = 17
        Me.TXBlar_max.Text = "0"
        Me.TXBlar_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(336, 108)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(25, 19)
        Me.Label72.TabIndex = 15
        Me.Label72.Text = "14"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label74
        '
        Me.Label74.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(669, 108)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(25, 19)
        Me.Label74.TabIndex = 18
        Me.Label74.Text = "15"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBlar_min
        '
        Me.TXBlar_min.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBlar_min.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBlar_min.Location = New System.Drawing.Point(768, 103)
        Me.TXBlar_min.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBlar_min.MaxLength = 4
        Me.TXBlar_min.Name = "TXBlar_min"
        Me.TXBlar_min.Size = New System.Drawing.Size(132, 27)
        Me.TXBlar_min.TabIndex = 20
        Me.TXBlar_min.Text = "0"
        Me.TXBlar_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(701, 108)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(59, 20)
        Me.Label73.TabIndex = 19
        Me.Label73.Text = "Minima"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(367, 108)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(67, 20)
        Me.Label75.TabIndex = 16
        Me.Label75.Text = "Massima"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(41, 139)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(219, 20)
        Me.Label76.TabIndex = 22
        Me.Label76.Text = "LUNGHEZZA COMPLESSIVA (m)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBlungh
        '
        Me.TXBlungh.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBlungh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBlungh.Location = New System.Drawing.Point(768, 135)
        Me.TXBlungh.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBlungh.MaxLength = 6
        Me.TXBlungh.Name = "TXBlungh"
        Me.TXBlungh.Size = New System.Drawing.Size(132, 27)
        Me.TXBlungh.TabIndex = 23
        Me.TXBlungh.Text = "0"
        Me.TXBlungh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(15, 139)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(25, 19)
        Me.Label77.TabIndex = 21
        Me.Label77.Text = "16"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label78
        '
        Me.Label78.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(41, 170)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(600, 20)
        Me.Label78.TabIndex = 25
        Me.Label78.Text = "LUNGHEZZA TRATTO STRADALE SENZA AGGREGATI E UNITÀ ISOLATE INTERFERENTI (m)"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXBlungh_2
        '
        Me.TXBlungh_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBlungh_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBlungh_2.Location = New System.Drawing.Point(768, 166)
        Me.TXBlungh_2.Margin = New System.Windows.Forms.Padding(0)
        Me.TXBlungh_2.MaxLength = 6
        Me.TXBlungh_2.Name = "TXBlungh_2"
        Me.TXBlungh_2.Size = New System.Drawing.Size(132, 27)
        Me.TXBlungh_2.TabIndex = 26
        Me.TXBlungh_2.Text = "0"
        Me.TXBlungh_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(15, 170)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(25, 19)
        Me.Label79.TabIndex = 24
        Me.Label79.Text = "17"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(344, 9)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 19)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "8"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(336, 39)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(25, 19)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "10"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(336, 70)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(25, 19)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "12"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label49
        '
        Me.Label49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(677, 9)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 19)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "9"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label50
        '
        Me.Label50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(669, 39)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(25, 19)
        Me.Label50.TabIndex = 8
        Me.Label50.Text = "11"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(669, 70)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(25, 19)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "13"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CKBstrade1
        '
        Me.CKBstrade1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBstrade1.AutoSize = True
        Me.CKBstrade1.BackColor = System.Drawing.Color.Transparent
        Me.CKBstrade1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBstrade1.Location = New System.Drawing.Point(369, 7)
        Me.CKBstrade1.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBstrade1.Name = "CKBstrade1"
        Me.CKBstrade1.Size = New System.Drawing.Size(273, 24)
        Me.CKBstrade1.TabIndex = 3
        Me.CKBstrade1.Text = "A: autostrade urbane ed extraurbane"
        Me.CKBstrade1.UseVisualStyleBackColor = False
        '
        'CKBstrade3
        '
        Me.CKBstrade3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBstrade3.AutoSize = True
        Me.CKBstrade3.BackColor = System.Drawing.Color.Transparent
        Me.CKBstrade3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBstrade3.Location = New System.Drawing.Point(369, 38)
        Me.CKBstrade3.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBstrade3.Name = "CKBstrade3"
        Me.CKBstrade3.Size = New System.Drawing.Size(202, 24)
        Me.CKBstrade3.TabIndex = 7
        Me.CKBstrade3.Text = "C: extraurbane secondarie"
        Me.CKBstrade3.UseVisualStyleBackColor = False
        '
        'CKBstrade5
        '
        Me.CKBstrade5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBstrade5.AutoSize = True
        Me.CKBstrade5.BackColor = System.Drawing.Color.Transparent
        Me.CKBstrade5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBstrade5.Location = New System.Drawing.Point(369, 69)
        Me.CKBstrade5.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBstrade5.Name = "CKBstrade5"
        Me.CKBstrade5.Size = New System.Drawing.Size(173, 24)
        Me.CKBstrade5.TabIndex = 11
        Me.CKBstrade5.Text = "E: urbane di quartiere"
        Me.CKBstrade5.UseVisualStyleBackColor = False
        '
        'CKBstrade2
        '
        Me.CKBstrade2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBstrade2.AutoSize = True
        Me.CKBstrade2.BackColor = System.Drawing.Color.Transparent
        Me.CKBstrade2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBstrade2.Location = New System.Drawing.Point(703, 7)
        Me.CKBstrade2.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBstrade2.Name = "CKBstrade2"
        Me.CKBstrade2.Size = New System.Drawing.Size(192, 24)
        Me.CKBstrade2.TabIndex = 5
        Me.CKBstrade2.Text = "B: extraurbane principali"
        Me.CKBstrade2.UseVisualStyleBackColor = False
        '
        'CKBstrade4
        '
        Me.CKBstrade4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBstrade4.AutoSize = True
        Me.CKBstrade4.BackColor = System.Drawing.Color.Transparent
        Me.CKBstrade4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBstrade4.Location = New System.Drawing.Point(703, 38)
        Me.CKBstrade4.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBstrade4.Name = "CKBstrade4"
        Me.CKBstrade4.Size = New System.Drawing.Size(195, 24)
        Me.CKBstrade4.TabIndex = 9
        Me.CKBstrade4.Text = "D: urbane di scorrimento"
        Me.CKBstrade4.UseVisualStyleBackColor = False
        '
        'CKBstrade6
        '
        Me.CKBstrade6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CKBstrade6.AutoSize = True
        Me.CKBstrade6.BackColor = System.Drawing.Color.Transparent
        Me.CKBstrade6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKBstrade6.Location = New System.Drawing.Point(703, 69)
        Me.CKBstrade6.Margin = New System.Windows.Forms.Padding(4)
        Me.CKBstrade6.Name = "CKBstrade6"
        Me.CKBstrade6.Size = New System.Drawing.Size(81, 24)
        Me.CKBstrade6.TabIndex = 13
        Me.CKBstrade6.Text = "F: locali"
        Me.CKBstrade6.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(41, 38)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(143, 20)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "CATEGORIE STRADE"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape17, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1236, 906)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape17
        '
        Me.LineShape17.BorderColor = System.Drawing.Color.Green
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 0
        Me.LineShape17.X2 = 927
        Me.LineShape17.Y1 = 525
        Me.LineShape17.Y2 = 525
        '
        'LineShape15
        '
        Me.LineShape15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape15.BorderColor = System.Drawing.Color.Green
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 0
        Me.LineShape15.X2 = 1236
        Me.LineShape15.Y1 = 905
        Me.LineShape15.Y2 = 905
        '
        'LineShape14
        '
        Me.LineShape14.BorderColor = System.Drawing.Color.Green
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 180
        Me.LineShape14.X2 = 937
        Me.LineShape14.Y1 = 705
        Me.LineShape14.Y2 = 705
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.Color.Green
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 180
        Me.LineShape13.X2 = 937
        Me.LineShape13.Y1 = 675
        Me.LineShape13.Y2 = 675
        '
        'LineShape12
        '
        Me.LineShape12.BorderColor = System.Drawing.Color.Green
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 180
        Me.LineShape12.X2 = 937
        Me.LineShape12.Y1 = 645
        Me.LineShape12.Y2 = 645
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Green
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 0
        Me.LineShape11.X2 = 927
        Me.LineShape11.Y1 = 615
        Me.LineShape11.Y2 = 615
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Green
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 180
        Me.LineShape10.X2 = 937
        Me.LineShape10.Y1 = 585
        Me.LineShape10.Y2 = 585
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Green
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 0
        Me.LineShape9.X2 = 927
        Me.LineShape9.Y1 = 555
        Me.LineShape9.Y2 = 555
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Green
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 0
        Me.LineShape8.X2 = 927
        Me.LineShape8.Y1 = 495
        Me.LineShape8.Y2 = 495
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Green
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 0
        Me.LineShape7.X2 = 927
        Me.LineShape7.Y1 = 465
        Me.LineShape7.Y2 = 465
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.Green
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 0
        Me.LineShape6.X2 = 927
        Me.LineShape6.Y1 = 405
        Me.LineShape6.Y2 = 405
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Green
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 0
        Me.LineShape5.X2 = 927
        Me.LineShape5.Y1 = 375
        Me.LineShape5.Y2 = 375
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Green
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 0
        Me.LineShape4.X2 = 927
        Me.LineShape4.Y1 = 346
        Me.LineShape4.Y2 = 346
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Green
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 0
        Me.LineShape3.X2 = 927
        Me.LineShape3.Y1 = 253
        Me.LineShape3.Y2 = 253
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Green
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 0
        Me.LineShape2.X2 = 927
        Me.LineShape2.Y1 = 161
        Me.LineShape2.Y2 = 161
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Green
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 927
        Me.LineShape1.Y1 = 79
        Me.LineShape1.Y2 = 79
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Location = New System.Drawing.Point(3, 498)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1236, 31)
        Me.Panel4.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(11, 5)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(336, 23)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Sezione 2 - CARATTERISTICHE GENERALI"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTTchiudi.Image = CType(resources.GetObject("BTTchiudi.Image"), System.Drawing.Image)
        Me.BTTchiudi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTTchiudi.Location = New System.Drawing.Point(1132, 1440)
        Me.BTTchiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.Size = New System.Drawing.Size(107, 37)
        Me.BTTchiudi.TabIndex = 7
        Me.BTTchiudi.Text = "&Chiudi"
        Me.BTTchiudi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTTchiudi.UseVisualStyleBackColor = True
        '
        'BTTstampa
        '
        Me.BTTstampa.Enabled = False
        Me.BTTstampa.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTTstampa.Image = CType(resources.GetObject("BTTstampa.Image"), System.Drawing.Image)
        Me.BTTstampa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTTstampa.Location = New System.Drawing.Point(1019, 1440)
        Me.BTTstampa.Margin = New System.Windows.Forms.Padding(4)
        Me.BTTstampa.Name = "BTTstampa"
        Me.BTTstampa.Size = New System.Drawing.Size(107, 37)
        Me.BTTstampa.TabIndex = 6
        Me.BTTstampa.Text = "&Stampa"
        Me.BTTstampa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTTstampa.UseVisualStyleBackColor = True
        '
        'BTTsalva
        '
        Me.BTTsalva.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTTsalva.Image = CType(resources.GetObject("BTTsalva.Image"), System.Drawing.Image)
        Me.BTTsalva.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTTsalva.Location = New System.Drawing.Point(904, 1440)
        Me.BTTsalva.Margin = New System.Windows.Forms.Padding(4)
        Me.BTTsalva.Name = "BTTsalva"
        Me.BTTsalva.Size = New System.Drawing.Size(107, 37)
        Me.BTTsalva.TabIndex = 5
        Me.BTTsalva.Text = "&Salva"
        Me.BTTsalva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTTsalva.UseVisualStyleBackColor = True
        '
        'TXBid_ac
        '
        Me.TXBid_ac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBid_ac.Location = New System.Drawing.Point(5, 1442)
        Me.TXBid_ac.Margin = New System.Windows.Forms.Padding(4)
        Me.TXBid_ac.Name = "TXBid_ac"
        Me.TXBid_ac.ReadOnly = True
        Me.TXBid_ac.Size = New System.Drawing.Size(240, 27)
        Me.TXBid_ac.TabIndex = 9
        Me.TXBid_ac.Visible = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.49083!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.37432!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label84, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox1, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label83, 2, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 2)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1259, 178)
        Me.TableLayoutPanel3.TabIndex = 10
        '
        'Label84
        '
        Me.Label84.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(1232, 0)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(27, 62)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "1"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(928, 66)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.3012!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(300, 108)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 83)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(300, 25)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "versione 3.0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label29
        '
        Me.Label29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(300, 83)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "INFRASTRUTTURE DI ACCESSIBILITÀ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/CONNESSIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label28
        '
        Me.Label28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(438, 62)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(486, 116)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "ANALISI DELLA " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CONDIZIONE LIMITE PER L’EMERGENZA (CLE) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DELL’INSEDIAMENTO URBANO"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 62)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(438, 116)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label83
        '
        Me.Label83.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label83.AutoSize = True
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(1170, 0)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(62, 62)
        Me.Label83.TabIndex = 5
        Me.Label83.Text = "AC"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBid_ac_m
        '
        Me.TXBid_ac_m.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBid_ac_m.Location = New System.Drawing.Point(255, 1442)
        Me.TXBid_ac_m.Margin = New System.Windows.Forms.Padding(4)
        Me.TXBid_ac_m.Name = "TXBid_ac_m"
        Me.TXBid_ac_m.ReadOnly = True
        Me.TXBid_ac_m.Size = New System.Drawing.Size(240, 27)
        Me.TXBid_ac_m.TabIndex = 9
        Me.TXBid_ac_m.Visible = False
        '
        'TXBcheck
        '
        Me.TXBcheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBcheck.Location = New System.Drawing.Point(503, 1442)
        Me.TXBcheck.Margin = New System.Windows.Forms.Padding(4)
        Me.TXBcheck.Name = "TXBcheck"
        Me.TXBcheck.Size = New System.Drawing.Size(87, 27)
        Me.TXBcheck.TabIndex = 9
        Me.TXBcheck.Visible = False
        '
        'scheda_AC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 10)
        Me.AutoScrollMinSize = New System.Drawing.Size(10, 10)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1301, 700)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TXBcheck)
        Me.Controls.Add(Me.TXBid_ac_m)
        Me.Controls.Add(Me.TXBid_ac)
        Me.Controls.Add(Me.BTTchiudi)
        Me.Controls.Add(Me.BTTstampa)
        Me.Controls.Add(Me.BTTsalva)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "scheda_AC"
        Me.Text = "Scheda_AC"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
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
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
