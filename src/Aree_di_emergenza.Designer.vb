<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aree_di_emergenza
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
        Me.DTGaree = New System.Windows.Forms.DataGridView()
        Me.COLlocalità = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLid_area = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLden = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLtipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLtest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLid_ae = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.TSBaggiungi = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.BTTmodifica = New System.Windows.Forms.ToolStripButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBrich = New System.Windows.Forms.TextBox()
        Me.TXBcodice_AE = New System.Windows.Forms.TextBox()
        CType(Me.DTGaree, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DTGaree
        '
        Me.DTGaree.AllowUserToAddRows = False
        Me.DTGaree.AllowUserToDeleteRows = False
        Me.DTGaree.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DTGaree.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGaree.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COLlocalità, Me.COLid_area, Me.COLden, Me.COLtipo, Me.COLtest, Me.COLid_ae})
        Me.DTGaree.Location = New System.Drawing.Point(12, 44)
        Me.DTGaree.MultiSelect = False
        Me.DTGaree.Name = "DTGaree"
        Me.DTGaree.ReadOnly = True
        Me.DTGaree.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DTGaree.Size = New System.Drawing.Size(743, 412)
        Me.DTGaree.TabIndex = 0
        '
        'COLlocalità
        '
        Me.COLlocalità.HeaderText = "Località"
        Me.COLlocalità.Name = "COLlocalità"
        Me.COLlocalità.ReadOnly = True
        '
        'COLid_area
        '
        Me.COLid_area.HeaderText = "ID area"
        Me.COLid_area.Name = "COLid_area"
        Me.COLid_area.ReadOnly = True
        '
        'COLden
        '
        Me.COLden.HeaderText = "Denominazione"
        Me.COLden.Name = "COLden"
        Me.COLden.ReadOnly = True
        '
        'COLtipo
        '
        Me.COLtipo.HeaderText = "Tipo di area"
        Me.COLtipo.Name = "COLtipo"
        Me.COLtipo.ReadOnly = True
        '
        'COLtest
        '
        Me.COLtest.HeaderText = "Completa"
        Me.COLtest.Name = "COLtest"
        Me.COLtest.ReadOnly = True
        '
        'COLid_ae
        '
        Me.COLid_ae.HeaderText = "ID_AE"
        Me.COLid_ae.Name = "COLid_ae"
        Me.COLid_ae.ReadOnly = True
        Me.COLid_ae.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBaggiungi})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(767, 35)
        Me.ToolStrip2.TabIndex = 1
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
        Me.ToolStrip3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BTTmodifica})
        Me.ToolStrip3.Location = New System.Drawing.Point(660, 462)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(95, 32)
        Me.ToolStrip3.TabIndex = 2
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
        Me.Label6.Location = New System.Drawing.Point(11, 468)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 17)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Numero di schede AE"
        '
        'TXBrich
        '
        Me.TXBrich.Location = New System.Drawing.Point(150, 465)
        Me.TXBrich.Name = "TXBrich"
        Me.TXBrich.ReadOnly = True
        Me.TXBrich.Size = New System.Drawing.Size(40, 25)
        Me.TXBrich.TabIndex = 4
        Me.TXBrich.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TXBcodice_AE
        '
        Me.TXBcodice_AE.Location = New System.Drawing.Point(399, 465)
        Me.TXBcodice_AE.Name = "TXBcodice_AE"
        Me.TXBcodice_AE.Size = New System.Drawing.Size(107, 25)
        Me.TXBcodice_AE.TabIndex = 5
        Me.TXBcodice_AE.Visible = False
        '
        'Aree_di_emergenza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 500)
        Me.Controls.Add(Me.TXBcodice_AE)
        Me.Controls.Add(Me.TXBrich)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ToolStrip3)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.DTGaree)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Aree_di_emergenza"
        Me.Text = "Aree di emergenza"
        CType(Me.DTGaree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DTGaree As System.Windows.Forms.DataGridView
    Friend WithEvents COLlocalità As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLid_area As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLden As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLtipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLtest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLid_ae As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSBaggiungi As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents BTTmodifica As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBrich As System.Windows.Forms.TextBox
    Friend WithEvents TXBcodice_AE As System.Windows.Forms.TextBox
End Class
