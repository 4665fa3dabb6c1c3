<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cle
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cle))
        Me.DTGcle = New System.Windows.Forms.DataGridView()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.BTTmodifica = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTTmeta = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BTTelimina = New System.Windows.Forms.ToolStripButton()
        Me.TXBrich = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBid_CLE = New System.Windows.Forms.TextBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.TSBaggiungi = New System.Windows.Forms.ToolStripButton()
        Me.TSBimporta = New System.Windows.Forms.ToolStripButton()
        Me.TSBesporta = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSBstampe = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSBmanuale = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TSBmanualeCLE = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSBistruzioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSBinfo = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TSMFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMaggiungi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsportaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMstampe = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DTGcle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DTGcle
        '
        Me.DTGcle.AllowUserToAddRows = False
        Me.DTGcle.AllowUserToDeleteRows = False
        Me.DTGcle.AllowUserToResizeColumns = False
        Me.DTGcle.AllowUserToResizeRows = False
        Me.DTGcle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTGcle.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DTGcle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DTGcle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGcle.Location = New System.Drawing.Point(15, 74)
        Me.DTGcle.MultiSelect = False
        Me.DTGcle.Name = "DTGcle"
        Me.DTGcle.ReadOnly = True
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTGcle.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DTGcle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DTGcle.Size = New System.Drawing.Size(755, 412)
        Me.DTGcle.TabIndex = 0
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip3.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTTmodifica, Me.ToolStripSeparator6, Me.BTTmeta, Me.ToolStripSeparator4, Me.BTTelimina})
        Me.ToolStrip3.Location = New System.Drawing.Point(450, 492)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip3.Size = New System.Drawing.Size(320, 32)
        Me.ToolStrip3.TabIndex = 71
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'BTTmodifica
        '
        Me.BTTmodifica.Enabled = False
        Me.BTTmodifica.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTTmodifica.Image = My.Resources.Resources.modifica
        Me.BTTmodifica.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BTTmodifica.Name = "BTTmodifica"
        Me.BTTmodifica.Size = New System.Drawing.Size(104, 29)
        Me.BTTmodifica.Text = "&Modifica"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 32)
        '
        'BTTmeta
        '
        Me.BTTmeta.Enabled = False
        Me.BTTmeta.Image = My.Resources.Resources.m_ok
        Me.BTTmeta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BTTmeta.Name = "BTTmeta"
        Me.BTTmeta.Size = New System.Drawing.Size(107, 29)
        Me.BTTmeta.Text = "&Metadati"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 32)
        '
        'BTTelimina
        '
        Me.BTTelimina.Enabled = False
        Me.BTTelimina.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTTelimina.Image = CType(resources.GetObject("BTTelimina.Image"), System.Drawing.Image)
        Me.BTTelimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BTTelimina.Name = "BTTelimina"
        Me.BTTelimina.Size = New System.Drawing.Size(94, 29)
        Me.BTTelimina.Text = "&Elimina"
        '
        'TXBrich
        '
        Me.TXBrich.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBrich.BackColor = System.Drawing.SystemColors.Window
        Me.TXBrich.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXBrich.Location = New System.Drawing.Point(184, 495)
        Me.TXBrich.Margin = New System.Windows.Forms.Padding(2)
        Me.TXBrich.Name = "TXBrich"
        Me.TXBrich.ReadOnly = True
        Me.TXBrich.Size = New System.Drawing.Size(40, 29)
        Me.TXBrich.TabIndex = 1
        Me.TXBrich.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 497)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(218, 23)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Numero di analisi della CLE"
        '
        'TXBid_CLE
        '
        Me.TXBid_CLE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TXBid_CLE.Location = New System.Drawing.Point(283, 492)
        Me.TXBid_CLE.Name = "TXBid_CLE"
        Me.TXBid_CLE.ReadOnly = True
        Me.TXBid_CLE.Size = New System.Drawing.Size(89, 29)
        Me.TXBid_CLE.TabIndex = 73
        Me.TXBid_CLE.Text = "-"
        Me.TXBid_CLE.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBaggiungi, Me.TSBimporta, Me.TSBesporta, Me.ToolStripSeparator3, Me.TSBstampe, Me.ToolStripSeparator2, Me.TSBmanuale, Me.TSBinfo})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 31)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip2.Size = New System.Drawing.Size(782, 35)
        Me.ToolStrip2.TabIndex = 80
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'TSBaggiungi
        '
        Me.TSBaggiungi.Image = My.Resources.Resources.new_1
        Me.TSBaggiungi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBaggiungi.Name = "TSBaggiungi"
        Me.TSBaggiungi.Size = New System.Drawing.Size(113, 32)
        Me.TSBaggiungi.Text = "Aggiungi"
        '
        'TSBimporta
        '
        Me.TSBimporta.Image = My.Resources.Resources.box_download_48
        Me.TSBimporta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBimporta.Name = "TSBimporta"
        Me.TSBimporta.Size = New System.Drawing.Size(105, 32)
        Me.TSBimporta.Text = "Importa"
        '
        'TSBesporta
        '
        Me.TSBesporta.Image = My.Resources.Resources.box_upload_48
        Me.TSBesporta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBesporta.Name = "TSBesporta"
        Me.TSBesporta.Size = New System.Drawing.Size(101, 32)
        Me.TSBesporta.Text = "Esporta"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 35)
        '
        'TSBstampe
        '
        Me.TSBstampe.Image = My.Resources.Resources.Folder_blu_2
        Me.TSBstampe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBstampe.Name = "TSBstampe"
        Me.TSBstampe.Size = New System.Drawing.Size(101, 32)
        Me.TSBstampe.Text = "Stampe"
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
        Me.TSBmanuale.Size = New System.Drawing.Size(110, 32)
        Me.TSBmanuale.Text = "Manuale"
        '
        'TSBmanualeCLE
        '
        Me.TSBmanualeCLE.Name = "TSBmanualeCLE"
        Me.TSBmanualeCLE.Size = New System.Drawing.Size(255, 28)
        Me.TSBmanualeCLE.Text = "Manuale SoftCLE"
        '
        'TSBistruzioni
        '
        Me.TSBistruzioni.Name = "TSBistruzioni"
        Me.TSBistruzioni.Size = New System.Drawing.Size(255, 28)
        Me.TSBistruzioni.Text = "Istruzioni e schede CLE"
        '
        'TSBinfo
        '
        Me.TSBinfo.Image = My.Resources.Resources.info
        Me.TSBinfo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBinfo.Name = "TSBinfo"
        Me.TSBinfo.Size = New System.Drawing.Size(140, 32)
        Me.TSBinfo.Text = "Informazioni"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMFile, Me.TSMHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(782, 31)
        Me.MenuStrip1.TabIndex = 79
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TSMFile
        '
        Me.TSMFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMaggiungi, Me.ImportaToolStripMenuItem, Me.EsportaToolStripMenuItem, Me.ToolStripSeparator1, Me.TSMstampe})
        Me.TSMFile.Name = "TSMFile"
        Me.TSMFile.Size = New System.Drawing.Size(50, 27)
        Me.TSMFile.Text = "&CLE"
        '
        'TSMaggiungi
        '
        Me.TSMaggiungi.Image = My.Resources.Resources.new_1
        Me.TSMaggiungi.Name = "TSMaggiungi"
        Me.TSMaggiungi.Size = New System.Drawing.Size(149, 28)
        Me.TSMaggiungi.Text = "&Aggiungi"
        '
        'ImportaToolStripMenuItem
        '
        Me.ImportaToolStripMenuItem.Image = My.Resources.Resources.box_download_48
        Me.ImportaToolStripMenuItem.Name = "ImportaToolStripMenuItem"
        Me.ImportaToolStripMenuItem.Size = New System.Drawing.Size(149, 28)
        Me.ImportaToolStripMenuItem.Text = "&Importa"
        '
        'EsportaToolStripMenuItem
        '
        Me.EsportaToolStripMenuItem.Image = My.Resources.Resources.box_upload_48
        Me.EsportaToolStripMenuItem.Name = "EsportaToolStripMenuItem"
        Me.EsportaToolStripMenuItem.Size = New System.Drawing.Size(149, 28)
        Me.EsportaToolStripMenuItem.Text = "&Esporta"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(146, 6)
        '
        'TSMstampe
        '
        Me.TSMstampe.Image = My.Resources.Resources.Folder_blu
        Me.TSMstampe.Name = "TSMstampe"
        Me.TSMstampe.Size = New System.Drawing.Size(149, 28)
        Me.TSMstampe.Text = "&Stampe"
        '
        'TSMHelp
        '
        Me.TSMHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem4})
        Me.TSMHelp.Name = "TSMHelp"
        Me.TSMHelp.Size = New System.Drawing.Size(57, 27)
        Me.TSMHelp.Text = "&Help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.manuale
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 28)
        Me.ToolStripMenuItem1.Text = "Manuale"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(255, 28)
        Me.ToolStripMenuItem2.Text = "Manuale SoftCLE"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(255, 28)
        Me.ToolStripMenuItem3.Text = "Istruzioni e schede CLE"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.info
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(176, 28)
        Me.ToolStripMenuItem4.Text = "Informazioni"
        '
        'Cle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 530)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TXBid_CLE)
        Me.Controls.Add(Me.TXBrich)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ToolStrip3)
        Me.Controls.Add(Me.DTGcle)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Cle"
        Me.Text = "Gestione CLE"
        CType(Me.DTGcle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DTGcle As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BTTelimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents TXBrich As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBid_CLE As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSBaggiungi As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBimporta As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSBmanuale As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSBmanualeCLE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBistruzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBinfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TSMFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMaggiungi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTTmodifica As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMstampe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSBstampe As System.Windows.Forms.ToolStripButton
    Friend WithEvents EsportaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBesporta As System.Windows.Forms.ToolStripButton
    Friend WithEvents BTTmeta As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

End Class
