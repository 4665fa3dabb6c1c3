<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Unità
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TSMFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMaggiungi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMstampa = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMcartella = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMinfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.TSBaggiungi = New System.Windows.Forms.ToolStripButton()
        Me.TSBimporta = New System.Windows.Forms.ToolStripButton()
        Me.TSBstampe = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSBcartella = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSBmanuale = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TSBmanualeCLE = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSBistruzioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSBinfo = New System.Windows.Forms.ToolStripButton()
        Me.DTGunità = New System.Windows.Forms.DataGridView()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.BTTmodifica = New System.Windows.Forms.ToolStripButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBrich = New System.Windows.Forms.TextBox()
        Me.TXBcodice_US = New System.Windows.Forms.TextBox()
        Me.DTGnascosto = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.DTGunità, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3.SuspendLayout()
        CType(Me.DTGnascosto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMFile, Me.TSMHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(767, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TSMFile
        '
        Me.TSMFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMaggiungi, Me.ImportaToolStripMenuItem, Me.TSMstampa, Me.ToolStripSeparator1, Me.TSMcartella})
        Me.TSMFile.Name = "TSMFile"
        Me.TSMFile.Size = New System.Drawing.Size(34, 21)
        Me.TSMFile.Text = "&US"
        '
        'TSMaggiungi
        '
        Me.TSMaggiungi.Image = My.Resources.Resources.new_1
        Me.TSMaggiungi.Name = "TSMaggiungi"
        Me.TSMaggiungi.Size = New System.Drawing.Size(167, 22)
        Me.TSMaggiungi.Text = "&Aggiungi"
        '
        'ImportaToolStripMenuItem
        '
        Me.ImportaToolStripMenuItem.Image = My.Resources.Resources.box_download_48
        Me.ImportaToolStripMenuItem.Name = "ImportaToolStripMenuItem"
        Me.ImportaToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ImportaToolStripMenuItem.Text = "&Importa"
        '
        'TSMstampa
        '
        Me.TSMstampa.Image = My.Resources.Resources.printer_48piccolo
        Me.TSMstampa.Name = "TSMstampa"
        Me.TSMstampa.Size = New System.Drawing.Size(167, 22)
        Me.TSMstampa.Text = "&Stampa tutte"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(164, 6)
        '
        'TSMcartella
        '
        Me.TSMcartella.Image = My.Resources.Resources.Folder_blu
        Me.TSMcartella.Name = "TSMcartella"
        Me.TSMcartella.Size = New System.Drawing.Size(167, 22)
        Me.TSMcartella.Text = "&Cartella stampe"
        '
        'TSMHelp
        '
        Me.TSMHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.TSMinfo})
        Me.TSMHelp.Name = "TSMHelp"
        Me.TSMHelp.Size = New System.Drawing.Size(47, 21)
        Me.TSMHelp.Text = "&Help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.manuale
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem1.Text = "Manuale"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem2.Text = "Manuale"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem3.Text = "Istruzioni e schede CLE"
        '
        'TSMinfo
        '
        Me.TSMinfo.Image = My.Resources.Resources.info
        Me.TSMinfo.Name = "TSMinfo"
        Me.TSMinfo.Size = New System.Drawing.Size(148, 22)
        Me.TSMinfo.Text = "Informazioni"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBaggiungi, Me.TSBimporta, Me.TSBstampe, Me.ToolStripSeparator3, Me.TSBcartella, Me.ToolStripSeparator2, Me.TSBmanuale, Me.TSBinfo})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(767, 35)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'TSBaggiungi
        '
        Me.TSBaggiungi.Image = My.Resources.Resources.new_1
        Me.TSBaggiungi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBaggiungi.Name = "TSBaggiungi"
        Me.TSBaggiungi.Size = New System.Drawing.Size(94, 32)
        Me.TSBaggiungi.Text = "Aggiungi"
        '
        'TSBimporta
        '
        Me.TSBimporta.Image = My.Resources.Resources.box_download_48
        Me.TSBimporta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBimporta.Name = "TSBimporta"
        Me.TSBimporta.Size = New System.Drawing.Size(88, 32)
        Me.TSBimporta.Text = "Importa"
        '
        'TSBstampe
        '
        Me.TSBstampe.Image = My.Resources.Resources.printer_48
        Me.TSBstampe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBstampe.Name = "TSBstampe"
        Me.TSBstampe.Size = New System.Drawing.Size(116, 32)
        Me.TSBstampe.Text = "Stampa tutte"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 35)
        '
        'TSBcartella
        '
        Me.TSBcartella.Image = My.Resources.Resources.Folder_blu_2
        Me.TSBcartella.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBcartella.Name = "TSBcartella"
        Me.TSBcartella.Size = New System.Drawing.Size(133, 32)
        Me.TSBcartella.Text = "Cartella stampe"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 35)
        '
        'TSBmanuale
        '
        Me.TSBmanuale.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBmanualeCLE, Me.TSBistruzioni})
        Me.TSBmanuale.Image = My.Resources.Resources.manuale
        Me.TSBmanuale.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBmanuale.Name = "TSBmanuale"
        Me.TSBmanuale.ShowDropDownArrow = False
        Me.TSBmanuale.Size = New System.Drawing.Size(92, 32)
        Me.TSBmanuale.Text = "Manuale"
        '
        'TSBmanualeCLE
        '
        Me.TSBmanualeCLE.Name = "TSBmanualeCLE"
        Me.TSBmanualeCLE.Size = New System.Drawing.Size(209, 22)
        Me.TSBmanualeCLE.Text = "Manuale"
        '
        'TSBistruzioni
        '
        Me.TSBistruzioni.Name = "TSBistruzioni"
        Me.TSBistruzioni.Size = New System.Drawing.Size(209, 22)
        Me.TSBistruzioni.Text = "Istruzioni e schede CLE"
        '
        'TSBinfo
        '
        Me.TSBinfo.Image = My.Resources.Resources.info
        Me.TSBinfo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBinfo.Name = "TSBinfo"
        Me.TSBinfo.Size = New System.Drawing.Size(114, 32)
        Me.TSBinfo.Text = "Informazioni"
        '
        'DTGunità
        '
        Me.DTGunità.AllowUserToAddRows = False
        Me.DTGunità.AllowUserToDeleteRows = False
        Me.DTGunità.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DTGunità.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGunità.Location = New System.Drawing.Point(12, 74)
        Me.DTGunità.MultiSelect = False
        Me.DTGunità.Name = "DTGunità"
        Me.DTGunità.ReadOnly = True
        Me.DTGunità.RowHeadersVisible = False
        Me.DTGunità.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DTGunità.Size = New System.Drawing.Size(743, 412)
        Me.DTGunità.TabIndex = 2
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTTmodifica})
        Me.ToolStrip3.Location = New System.Drawing.Point(660, 489)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(95, 32)
        Me.ToolStrip3.TabIndex = 3
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'BTTmodifica
        '
        Me.BTTmodifica.Enabled = False
        Me.BTTmodifica.Image = My.Resources.Resources.modifica
        Me.BTTmodifica.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BTTmodifica.Name = "BTTmodifica"
        Me.BTTmodifica.Size = New System.Drawing.Size(88, 29)
        Me.BTTmodifica.Text = "&Modifica"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 497)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 17)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Numero di schede US"
        '
        'TXBrich
        '
        Me.TXBrich.Location = New System.Drawing.Point(160, 494)
        Me.TXBrich.Name = "TXBrich"
        Me.TXBrich.ReadOnly = True
        Me.TXBrich.Size = New System.Drawing.Size(40, 25)
        Me.TXBrich.TabIndex = 5
        Me.TXBrich.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXBcodice_US
        '
        Me.TXBcodice_US.Location = New System.Drawing.Point(399, 494)
        Me.TXBcodice_US.Name = "TXBcodice_US"
        Me.TXBcodice_US.Size = New System.Drawing.Size(107, 25)
        Me.TXBcodice_US.TabIndex = 6
        Me.TXBcodice_US.Visible = False
        '
        'DTGnascosto
        '
        Me.DTGnascosto.AllowUserToAddRows = False
        Me.DTGnascosto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGnascosto.Location = New System.Drawing.Point(796, 74)
        Me.DTGnascosto.Name = "DTGnascosto"
        Me.DTGnascosto.Size = New System.Drawing.Size(434, 412)
        Me.DTGnascosto.TabIndex = 7
        '
        'Unità
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 530)
        Me.Controls.Add(Me.DTGnascosto)
        Me.Controls.Add(Me.TXBcodice_US)
        Me.Controls.Add(Me.TXBrich)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ToolStrip3)
        Me.Controls.Add(Me.DTGunità)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Unità"
        Me.Text = "Unità strutturali"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.DTGunità, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        CType(Me.DTGnascosto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TSMFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMaggiungi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMstampa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMcartella As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMinfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSBaggiungi As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBimporta As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBstampe As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSBcartella As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSBmanuale As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSBmanualeCLE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBistruzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBinfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents DTGunità As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents BTTmodifica As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBrich As System.Windows.Forms.TextBox
    Friend WithEvents TXBcodice_US As System.Windows.Forms.TextBox
    Friend WithEvents DTGnascosto As System.Windows.Forms.DataGridView
    Public sfilestr As String
End Class
