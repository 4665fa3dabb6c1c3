<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aggregato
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
        Me.DTGaggregati = New System.Windows.Forms.DataGridView()
        Me.COLdata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLlocalità = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLaggregato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLcompleta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.TSBaggiungi = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.BTTmodifica = New System.Windows.Forms.ToolStripButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBrich = New System.Windows.Forms.TextBox()
        Me.TXBcodice_AS = New System.Windows.Forms.TextBox()
        CType(Me.DTGaggregati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DTGaggregati
        '
        Me.DTGaggregati.AllowUserToAddRows = False
        Me.DTGaggregati.AllowUserToDeleteRows = False
        Me.DTGaggregati.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DTGaggregati.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COLdata, Me.COLlocalità, Me.COLaggregato, Me.COLcompleta, Me.COLid})
        Me.DTGaggregati.Location = New System.Drawing.Point(12, 45)
        Me.DTGaggregati.MultiSelect = False
        Me.DTGaggregati.Name = "DTGaggregati"
        Me.DTGaggregati.ReadOnly = True
        Me.DTGaggregati.RowHeadersVisible = False
        Me.DTGaggregati.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DTGaggregati.Size = New System.Drawing.Size(743, 412)
        Me.DTGaggregati.TabIndex = 0
        '
        'COLdata
        '
        Me.COLdata.HeaderText = "Data"
        Me.COLdata.Name = "COLdata"
        '
        'COLlocalità
        '
        Me.COLlocalità.HeaderText = "Località"
        Me.COLlocalità.Name = "COLlocalità"
        '
        'COLaggregato
        '
        Me.COLaggregato.HeaderText = "Identificativo aggregato"
        Me.COLaggregato.Name = "COLaggregato"
        '
        'COLcompleta
        '
        Me.COLcompleta.HeaderText = "Scheda completa"
        Me.COLcompleta.Name = "COLcompleta"
        '
        'COLid
        '
        Me.COLid.HeaderText = "ID_AS"
        Me.COLid.Name = "COLid"
        Me.COLid.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBaggiungi})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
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
        'ToolStrip3
        '
        Me.ToolStrip3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTTmodifica})
        Me.ToolStrip3.Location = New System.Drawing.Point(660, 465)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(95, 32)
        Me.ToolStrip3.TabIndex = 2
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
        Me.Label6.Location = New System.Drawing.Point(11, 471)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 17)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Numero di schede AS"
        '
        'TXBrich
        '
        Me.TXBrich.Location = New System.Drawing.Point(160, 468)
        Me.TXBrich.Name = "TXBrich"
        Me.TXBrich.ReadOnly = True
        Me.TXBrich.Size = New System.Drawing.Size(40, 25)
        Me.TXBrich.TabIndex = 4
        Me.TXBrich.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXBcodice_AS
        '
        Me.TXBcodice_AS.Location = New System.Drawing.Point(399, 468)
        Me.TXBcodice_AS.Name = "TXBcodice_AS"
        Me.TXBcodice_AS.Size = New System.Drawing.Size(107, 25)
        Me.TXBcodice_AS.TabIndex = 5
        Me.TXBcodice_AS.Visible = False
        '
        'Aggregato
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 505)
        Me.Controls.Add(Me.TXBcodice_AS)
        Me.Controls.Add(Me.TXBrich)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ToolStrip3)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.DTGaggregati)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Aggregato"
        Me.Text = "Aggregati strutturali"
        CType(Me.DTGaggregati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DTGaggregati As System.Windows.Forms.DataGridView
    Friend WithEvents COLdata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLlocalità As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLaggregato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLcompleta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSBaggiungi As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents BTTmodifica As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBrich As System.Windows.Forms.TextBox
    Friend WithEvents TXBcodice_AS As System.Windows.Forms.TextBox
End Class
