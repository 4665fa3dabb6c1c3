<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Metadati
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXBid_meta = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXBres = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBmail_res = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXBsito_res = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTPdata_m = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBpro = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBmail_pro = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXBsito_pro = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DTPdata_d = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXBdescr = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXBpun = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TXBmail_pun = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXBsito_pun = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CMBscala = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXBovest = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TXBest = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXBsud = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXBnord = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TXBformato = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TXBdis = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXBtel_dis = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXBmail_dis = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TXBsito_dis = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXBurl = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TXBfunz = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TXBprec = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TXBgen = New System.Windows.Forms.TextBox()
        Me.BTTsalva = New System.Windows.Forms.Button()
        Me.BTTannulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Codice del metadato"
        '
        'TXBid_meta
        '
        Me.TXBid_meta.Location = New System.Drawing.Point(225, 15)
        Me.TXBid_meta.Name = "TXBid_meta"
        Me.TXBid_meta.Size = New System.Drawing.Size(240, 25)
        Me.TXBid_meta.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Responsabile del metadato"
        '
        'TXBres
        '
        Me.TXBres.Location = New System.Drawing.Point(225, 48)
        Me.TXBres.Name = "TXBres"
        Me.TXBres.Size = New System.Drawing.Size(240, 25)
        Me.TXBres.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(165, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "E-mail del responsabile"
        '
        'TXBmail_res
        '
        Me.TXBmail_res.Location = New System.Drawing.Point(225, 81)
        Me.TXBmail_res.Name = "TXBmail_res"
        Me.TXBmail_res.Size = New System.Drawing.Size(240, 25)
        Me.TXBmail_res.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Sito web del responsabile"
        '
        'TXBsito_res
        '
        Me.TXBsito_res.Location = New System.Drawing.Point(225, 114)
        Me.TXBsito_res.Name = "TXBsito_res"
        Me.TXBsito_res.Size = New System.Drawing.Size(240, 25)
        Me.TXBsito_res.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Data del metadato"
        '
        'DTPdata_m
        '
        Me.DTPdata_m.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPdata_m.Location = New System.Drawing.Point(225, 147)
        Me.DTPdata_m.Name = "DTPdata_m"
        Me.DTPdata_m.Size = New System.Drawing.Size(130, 25)
        Me.DTPdata_m.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Proprietario del dato"
        '
        'TXBpro
        '
        Me.TXBpro.Location = New System.Drawing.Point(225, 180)
        Me.TXBpro.Name = "TXBpro"
        Me.TXBpro.Size = New System.Drawing.Size(240, 25)
        Me.TXBpro.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(165, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "E-mail del proprietario"
        '
        'TXBmail_pro
        '
        Me.TXBmail_pro.Location = New System.Drawing.Point(225, 213)
        Me.TXBmail_pro.Name = "TXBmail_pro"
        Me.TXBmail_pro.Size = New System.Drawing.Size(240, 25)
        Me.TXBmail_pro.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(179, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Sito web del proprietario"
        '
        'TXBsito_pro
        '
        Me.TXBsito_pro.Location = New System.Drawing.Point(225, 246)
        Me.TXBsito_pro.Name = "TXBsito_pro"
        Me.TXBsito_pro.Size = New System.Drawing.Size(240, 25)
        Me.TXBsito_pro.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 282)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 17)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Data del dato"
        '
        'DTPdata_d
        '
        Me.DTPdata_d.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPdata_d.Location = New System.Drawing.Point(225, 279)
        Me.DTPdata_d.Name = "DTPdata_d"
        Me.DTPdata_d.Size = New System.Drawing.Size(130, 25)
        Me.DTPdata_d.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 315)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 17)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Descrizione del dato"
        '
        'TXBdescr
        '
        Me.TXBdescr.Location = New System.Drawing.Point(225, 312)
        Me.TXBdescr.Name = "TXBdescr"
        Me.TXBdescr.Size = New System.Drawing.Size(240, 25)
        Me.TXBdescr.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 348)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(123, 17)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Punto di contatto"
        '
        'TXBpun
        '
        Me.TXBpun.Location = New System.Drawing.Point(225, 345)
        Me.TXBpun.Name = "TXBpun"
        Me.TXBpun.Size = New System.Drawing.Size(240, 25)
        Me.TXBpun.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 381)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "E-mail del punto di contatto"
        '
        'TXBmail_pun
        '
        Me.TXBmail_pun.Location = New System.Drawing.Point(225, 378)
        Me.TXBmail_pun.Name = "TXBmail_pun"
        Me.TXBmail_pun.Size = New System.Drawing.Size(240, 25)
        Me.TXBmail_pun.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 414)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(214, 17)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Sito web del punto di contatto"
        '
        'TXBsito_pun
        '
        Me.TXBsito_pun.Location = New System.Drawing.Point(225, 411)
        Me.TXBsito_pun.Name = "TXBsito_pun"
        Me.TXBsito_pun.Size = New System.Drawing.Size(240, 25)
        Me.TXBsito_pun.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(15, 447)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 17)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Scala (1:n)"
        '
        'CMBscala
        '
        Me.CMBscala.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBscala.FormattingEnabled = True
        Me.CMBscala.Items.AddRange(New Object() {"1000", "2000", "5000", "10000", "25000"})
        Me.CMBscala.Location = New System.Drawing.Point(225, 444)
        Me.CMBscala.Name = "CMBscala"
        Me.CMBscala.Size = New System.Drawing.Size(130, 25)
        Me.CMBscala.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(485, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(207, 17)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Estensione: longitudine ovest"
        '
        'TXBovest
        '
        Me.TXBovest.Location = New System.Drawing.Point(695, 15)
        Me.TXBovest.Name = "TXBovest"
        Me.TXBovest.Size = New System.Drawing.Size(240, 25)
        Me.TXBovest.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(485, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(193, 17)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Estensione: longitudine est"
        '
        'TXBest
        '
        Me.TXBest.Location = New System.Drawing.Point(695, 48)
        Me.TXBest.Name = "TXBest"
        Me.TXBest.Size = New System.Drawing.Size(240, 25)
        Me.TXBest.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(485, 84)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(186, 17)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Estensione: latitudine sud"
        '
        'TXBsud
        '
        Me.TXBsud.Location = New System.Drawing.Point(695, 81)
        Me.TXBsud.Name = "TXBsud"
        Me.TXBsud.Size = New System.Drawing.Size(240, 25)
        Me.TXBsud.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(485, 117)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(193, 17)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Estensione: latitudine nord"
        '
        'TXBnord
        '
        Me.TXBnord.Location = New System.Drawing.Point(695, 114)
        Me.TXBnord.Name = "TXBnord"
        Me.TXBnord.Size = New System.Drawing.Size(240, 25)
        Me.TXBnord.TabIndex = 35
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(485, 150)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(116, 17)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Formato dei dati"
        '
        'TXBformato
        '
        Me.TXBformato.Location = New System.Drawing.Point(695, 147)
        Me.TXBformato.Name = "TXBformato"
        Me.TXBformato.Size = New System.Drawing.Size(240, 25)
        Me.TXBformato.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(485, 183)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(151, 17)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Distributore del dato"
        '
        'TXBdis
        '
        Me.TXBdis.Location = New System.Drawing.Point(695, 180)
        Me.TXBdis.Name = "TXBdis"
        Me.TXBdis.Size = New System.Drawing.Size(240, 25)
        Me.TXBdis.TabIndex = 39
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(485, 216)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(179, 17)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Telefono del distributore"
        '
        'TXBtel_dis
        '
        Me.TXBtel_dis.Location = New System.Drawing.Point(695, 213)
        Me.TXBtel_dis.Name = "TXBtel_dis"
        Me.TXBtel_dis.Size = New System.Drawing.Size(240, 25)
        Me.TXBtel_dis.TabIndex = 41
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(485, 249)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(165, 17)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "E-mail del distributore"
        '
        'TXBmail_dis
        '
        Me.TXBmail_dis.Location = New System.Drawing.Point(695, 246)
        Me.TXBmail_dis.Name = "TXBmail_dis"
        Me.TXBmail_dis.Size = New System.Drawing.Size(240, 25)
        Me.TXBmail_dis.TabIndex = 43
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(485, 282)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(179, 17)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Sito web del distributore"
        '
        'TXBsito_dis
        '
        Me.TXBsito_dis.Location = New System.Drawing.Point(695, 279)
        Me.TXBsito_dis.Name = "TXBsito_dis"
        Me.TXBsito_dis.Size = New System.Drawing.Size(240, 25)
        Me.TXBsito_dis.TabIndex = 45
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(485, 315)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(158, 17)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "URL di accesso al dato"
        '
        'TXBurl
        '
        Me.TXBurl.Location = New System.Drawing.Point(695, 312)
        Me.TXBurl.Name = "TXBurl"
        Me.TXBurl.Size = New System.Drawing.Size(240, 25)
        Me.TXBurl.TabIndex = 47
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(485, 348)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(193, 17)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Funzione di accesso al dato"
        '
        'TXBfunz
        '
        Me.TXBfunz.Location = New System.Drawing.Point(695, 345)
        Me.TXBfunz.Name = "TXBfunz"
        Me.TXBfunz.Size = New System.Drawing.Size(240, 25)
        Me.TXBfunz.TabIndex = 49
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(485, 381)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 17)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "Precisione (m)"
        '
        'TXBprec
        '
        Me.TXBprec.Location = New System.Drawing.Point(695, 378)
        Me.TXBprec.Name = "TXBprec"
        Me.TXBprec.Size = New System.Drawing.Size(240, 25)
        Me.TXBprec.TabIndex = 51
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(485, 414)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 17)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "Genealogia"
        '
        'TXBgen
        '
        Me.TXBgen.Location = New System.Drawing.Point(695, 411)
        Me.TXBgen.Name = "TXBgen"
        Me.TXBgen.Size = New System.Drawing.Size(240, 25)
        Me.TXBgen.TabIndex = 53
        '
        'BTTsalva
        '
        Me.BTTsalva.Location = New System.Drawing.Point(695, 490)
        Me.BTTsalva.Name = "BTTsalva"
        Me.BTTsalva.Size = New System.Drawing.Size(100, 30)
        Me.BTTsalva.TabIndex = 54
        Me.BTTsalva.Text = "Salva"
        Me.BTTsalva.UseVisualStyleBackColor = True
        '
        'BTTannulla
        '
        Me.BTTannulla.Location = New System.Drawing.Point(805, 490)
        Me.BTTannulla.Name = "BTTannulla"
        Me.BTTannulla.Size = New System.Drawing.Size(100, 30)
        Me.BTTannulla.TabIndex = 55
        Me.BTTannulla.Text = "Annulla"
        Me.BTTannulla.UseVisualStyleBackColor = True
        '
        'Metadati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(940, 535)
        Me.Controls.Add(Me.BTTannulla)
        Me.Controls.Add(Me.BTTsalva)
        Me.Controls.Add(Me.TXBgen)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TXBprec)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TXBfunz)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TXBurl)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TXBsito_dis)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TXBmail_dis)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TXBtel_dis)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TXBdis)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TXBformato)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TXBnord)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TXBsud)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TXBest)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TXBovest)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.CMBscala)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TXBsito_pun)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TXBmail_pun)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TXBpun)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TXBdescr)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DTPdata_d)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TXBsito_pro)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TXBmail_pro)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXBpro)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DTPdata_m)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TXBsito_res)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TXBmail_res)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TXBres)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXBid_meta)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Metadati"
        Me.Text = "Metadati della CLE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXBid_meta As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXBres As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBmail_res As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXBsito_res As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DTPdata_m As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBpro As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXBmail_pro As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TXBsito_pro As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DTPdata_d As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TXBdescr As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TXBpun As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TXBmail_pun As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TXBsito_pun As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CMBscala As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TXBovest As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TXBest As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TXBsud As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TXBnord As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TXBformato As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TXBdis As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TXBtel_dis As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TXBmail_dis As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TXBsito_dis As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TXBurl As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TXBfunz As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TXBprec As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TXBgen As System.Windows.Forms.TextBox
    Friend WithEvents BTTsalva As System.Windows.Forms.Button
    Friend WithEvents BTTannulla As System.Windows.Forms.Button
End Class
