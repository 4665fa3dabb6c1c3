<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Indice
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
        Me.DTPdata = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.TXBsoggetto = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBufficio = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBresp = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXBid_cle = New System.Windows.Forms.TextBox()
        Me.BTTsalva = New System.Windows.Forms.Button()
        Me.BTTannulla = New System.Windows.Forms.Button()
        Me.BTTstampa = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BTTes = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BTTae = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BTTac = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BTTas = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BTTus = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data di inizio dell'analisi"
        '
        'DTPdata
        '
        Me.DTPdata.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPdata.Location = New System.Drawing.Point(260, 17)
        Me.DTPdata.Name = "DTPdata"
        Me.DTPdata.Size = New System.Drawing.Size(130, 25)
        Me.DTPdata.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(500, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 17)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Codice ISTAT"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Regione"
        '
        'CMBregione
        '
        Me.CMBregione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBregione.FormattingEnabled = True
        Me.CMBregione.Location = New System.Drawing.Point(260, 52)
        Me.CMBregione.Name = "CMBregione"
        Me.CMBregione.Size = New System.Drawing.Size(230, 25)
        Me.CMBregione.TabIndex = 4
        '
        'TXBistat1
        '
        Me.TXBistat1.Location = New System.Drawing.Point(500, 52)
        Me.TXBistat1.Name = "TXBistat1"
        Me.TXBistat1.ReadOnly = True
        Me.TXBistat1.Size = New System.Drawing.Size(90, 25)
        Me.TXBistat1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Provincia"
        '
        'CMBprovincia
        '
        Me.CMBprovincia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBprovincia.FormattingEnabled = True
        Me.CMBprovincia.Location = New System.Drawing.Point(260, 87)
        Me.CMBprovincia.Name = "CMBprovincia"
        Me.CMBprovincia.Size = New System.Drawing.Size(230, 25)
        Me.CMBprovincia.TabIndex = 7
        '
        'TXBistat2
        '
        Me.TXBistat2.Location = New System.Drawing.Point(500, 87)
        Me.TXBistat2.Name = "TXBistat2"
        Me.TXBistat2.ReadOnly = True
        Me.TXBistat2.Size = New System.Drawing.Size(90, 25)
        Me.TXBistat2.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Comune"
        '
        'CMBcomune
        '
        Me.CMBcomune.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBcomune.FormattingEnabled = True
        Me.CMBcomune.Location = New System.Drawing.Point(260, 122)
        Me.CMBcomune.Name = "CMBcomune"
        Me.CMBcomune.Size = New System.Drawing.Size(230, 25)
        Me.CMBcomune.TabIndex = 10
        '
        'TXBistat3
        '
        Me.TXBistat3.Location = New System.Drawing.Point(500, 122)
        Me.TXBistat3.Name = "TXBistat3"
        Me.TXBistat3.ReadOnly = True
        Me.TXBistat3.Size = New System.Drawing.Size(90, 25)
        Me.TXBistat3.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(221, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Soggetto che realizza l'analisi"
        '
        'TXBsoggetto
        '
        Me.TXBsoggetto.Location = New System.Drawing.Point(260, 157)
        Me.TXBsoggetto.Name = "TXBsoggetto"
        Me.TXBsoggetto.Size = New System.Drawing.Size(330, 25)
        Me.TXBsoggetto.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Ufficio"
        '
        'TXBufficio
        '
        Me.TXBufficio.Location = New System.Drawing.Point(260, 192)
        Me.TXBufficio.Name = "TXBufficio"
        Me.TXBufficio.Size = New System.Drawing.Size(330, 25)
        Me.TXBufficio.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 230)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 17)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Responsabile"
        '
        'TXBresp
        '
        Me.TXBresp.Location = New System.Drawing.Point(260, 227)
        Me.TXBresp.Name = "TXBresp"
        Me.TXBresp.Size = New System.Drawing.Size(330, 25)
        Me.TXBresp.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 265)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 17)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Codice della CLE"
        '
        'TXBid_cle
        '
        Me.TXBid_cle.Location = New System.Drawing.Point(260, 262)
        Me.TXBid_cle.Name = "TXBid_cle"
        Me.TXBid_cle.ReadOnly = True
        Me.TXBid_cle.Size = New System.Drawing.Size(130, 25)
        Me.TXBid_cle.TabIndex = 19
        '
        'BTTsalva
        '
        Me.BTTsalva.Location = New System.Drawing.Point(260, 300)
        Me.BTTsalva.Name = "BTTsalva"
        Me.BTTsalva.Size = New System.Drawing.Size(100, 30)
        Me.BTTsalva.TabIndex = 20
        Me.BTTsalva.Text = "Salva"
        Me.BTTsalva.UseVisualStyleBackColor = True
        '
        'BTTannulla
        '
        Me.BTTannulla.Location = New System.Drawing.Point(370, 300)
        Me.BTTannulla.Name = "BTTannulla"
        Me.BTTannulla.Size = New System.Drawing.Size(100, 30)
        Me.BTTannulla.TabIndex = 21
        Me.BTTannulla.Text = "Annulla"
        Me.BTTannulla.UseVisualStyleBackColor = True
        '
        'BTTstampa
        '
        Me.BTTstampa.Enabled = False
        Me.BTTstampa.Location = New System.Drawing.Point(480, 300)
        Me.BTTstampa.Name = "BTTstampa"
        Me.BTTstampa.Size = New System.Drawing.Size(110, 30)
        Me.BTTstampa.TabIndex = 22
        Me.BTTstampa.Text = "Cartella stampe"
        Me.BTTstampa.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.BTTes)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(20, 350)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(570, 36)
        Me.Panel1.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(165, 17)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Edifici strategici (ES)"
        '
        'BTTes
        '
        Me.BTTes.Enabled = False
        Me.BTTes.Location = New System.Drawing.Point(460, 2)
        Me.BTTes.Name = "BTTes"
        Me.BTTes.Size = New System.Drawing.Size(100, 30)
        Me.BTTes.TabIndex = 25
        Me.BTTes.Text = "Apri"
        Me.BTTes.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.BTTae)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(20, 388)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(570, 36)
        Me.Panel2.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(158, 17)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Aree di emergenza (AE)"
        '
        'BTTae
        '
        Me.BTTae.Enabled = False
        Me.BTTae.Location = New System.Drawing.Point(460, 2)
        Me.BTTae.Name = "BTTae"
        Me.BTTae.Size = New System.Drawing.Size(100, 30)
        Me.BTTae.TabIndex = 28
        Me.BTTae.Text = "Apri"
        Me.BTTae.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.BTTac)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Enabled = False
        Me.Panel3.Location = New System.Drawing.Point(20, 426)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(570, 36)
        Me.Panel3.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(354, 17)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Infrastrutture di accessibilità e connessione (AC)"
        '
        'BTTac
        '
        Me.BTTac.Enabled = False
        Me.BTTac.Location = New System.Drawing.Point(460, 2)
        Me.BTTac.Name = "BTTac"
        Me.BTTac.Size = New System.Drawing.Size(100, 30)
        Me.BTTac.TabIndex = 31
        Me.BTTac.Text = "Apri"
        Me.BTTac.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.BTTas)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(20, 464)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(570, 36)
        Me.Panel4.TabIndex = 32
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(186, 17)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Aggregati strutturali (AS)"
        '
        'BTTas
        '
        Me.BTTas.Enabled = False
        Me.BTTas.Location = New System.Drawing.Point(460, 2)
        Me.BTTas.Name = "BTTas"
        Me.BTTas.Size = New System.Drawing.Size(100, 30)
        Me.BTTas.TabIndex = 34
        Me.BTTas.Text = "Apri"
        Me.BTTas.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.BTTus)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Enabled = False
        Me.Panel5.Location = New System.Drawing.Point(20, 502)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(570, 36)
        Me.Panel5.TabIndex = 35
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(158, 17)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Unità strutturali (US)"
        '
        'BTTus
        '
        Me.BTTus.Enabled = False
        Me.BTTus.Location = New System.Drawing.Point(460, 2)
        Me.BTTus.Name = "BTTus"
        Me.BTTus.Size = New System.Drawing.Size(100, 30)
        Me.BTTus.TabIndex = 37
        Me.BTTus.Text = "Apri"
        Me.BTTus.UseVisualStyleBackColor = True
        '
        'Indice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(610, 545)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BTTstampa)
        Me.Controls.Add(Me.BTTannulla)
        Me.Controls.Add(Me.BTTsalva)
        Me.Controls.Add(Me.TXBid_cle)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TXBresp)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TXBufficio)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TXBsoggetto)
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
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.DTPdata)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Indice"
        Me.Text = "Indice della CLE"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTPdata As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CMBregione As System.Windows.Forms.ComboBox
    Friend WithEvents TXBistat1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CMBprovincia As System.Windows.Forms.ComboBox
    Friend WithEvents TXBistat2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CMBcomune As System.Windows.Forms.ComboBox
    Friend WithEvents TXBistat3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXBsoggetto As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBufficio As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXBresp As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TXBid_cle As System.Windows.Forms.TextBox
    Friend WithEvents BTTsalva As System.Windows.Forms.Button
    Friend WithEvents BTTannulla As System.Windows.Forms.Button
    Friend WithEvents BTTstampa As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BTTes As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BTTae As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents BTTac As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BTTas As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BTTus As System.Windows.Forms.Button
End Class
