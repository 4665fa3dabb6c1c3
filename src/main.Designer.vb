<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TSMFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMEsci = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSManalisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMinserisci = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMmanuale = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMmanualeCLE = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMistruzioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMinfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSBesci = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSBinserisci = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSBmanuale = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TSBmanualeCLE = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSBistruzioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSBinfo = New System.Windows.Forms.ToolStripButton()
        Me.TSBloginC = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMFile, Me.TSManalisi, Me.TSMHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(730, 31)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TSMFile
        '
        Me.TSMFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMEsci})
        Me.TSMFile.Name = "TSMFile"
        Me.TSMFile.Size = New System.Drawing.Size(47, 27)
        Me.TSMFile.Text = "&File"
        '
        'TSMEsci
        '
        Me.TSMEsci.Image = Global.WindowsApplication1.My.Resources.Resources.cancel_48
        Me.TSMEsci.Name = "TSMEsci"
        Me.TSMEsci.Size = New System.Drawing.Size(108, 28)
        Me.TSMEsci.Text = "&Esci"
        '
        'TSManalisi
        '
        Me.TSManalisi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMinserisci})
        Me.TSManalisi.Name = "TSManalisi"
        Me.TSManalisi.Size = New System.Drawing.Size(104, 27)
        Me.TSManalisi.Text = "&Analisi CLE"
        '
        'TSMinserisci
        '
        Me.TSMinserisci.Image = CType(resources.GetObject("TSMinserisci.Image"), System.Drawing.Image)
        Me.TSMinserisci.Name = "TSMinserisci"
        Me.TSMinserisci.Size = New System.Drawing.Size(180, 28)
        Me.TSMinserisci.Text = "&Gestione CLE"
        '
        'TSMHelp
        '
        Me.TSMHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMmanuale, Me.TSMinfo})
        Me.TSMHelp.Name = "TSMHelp"
        Me.TSMHelp.Size = New System.Drawing.Size(57, 27)
        Me.TSMHelp.Text = "&Help"
        '
        'TSMmanuale
        '
        Me.TSMmanuale.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMmanualeCLE, Me.TSMistruzioni})
        Me.TSMmanuale.Image = Global.WindowsApplication1.My.Resources.Resources.manuale
        Me.TSMmanuale.Name = "TSMmanuale"
        Me.TSMmanuale.Size = New System.Drawing.Size(176, 28)
        Me.TSMmanuale.Text = "Manuale"
        '
        'TSMmanualeCLE
        '
        Me.TSMmanualeCLE.Name = "TSMmanualeCLE"
        Me.TSMmanualeCLE.Size = New System.Drawing.Size(255, 28)
        Me.TSMmanualeCLE.Text = "Manuale SoftCLE"
        '
        'TSMistruzioni
        '
        Me.TSMistruzioni.Name = "TSMistruzioni"
        Me.TSMistruzioni.Size = New System.Drawing.Size(255, 28)
        Me.TSMistruzioni.Text = "Istruzioni e schede CLE"
        '
        'TSMinfo
        '
        Me.TSMinfo.Image = Global.WindowsApplication1.My.Resources.Resources.info
        Me.TSMinfo.Name = "TSMinfo"
        Me.TSMinfo.Size = New System.Drawing.Size(176, 28)
        Me.TSMinfo.Text = "Informazioni"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBesci, Me.ToolStripSeparator2, Me.TSBinserisci, Me.ToolStripSeparator1, Me.TSBmanuale, Me.TSBinfo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 31)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip1.Size = New System.Drawing.Size(730, 44)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TSBesci
        '
        Me.TSBesci.Image = Global.WindowsApplication1.My.Resources.Resources.cancel_48
        Me.TSBesci.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBesci.Name = "TSBesci"
        Me.TSBesci.Size = New System.Drawing.Size(72, 41)
        Me.TSBesci.Text = "Esci"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 44)
        '
        'TSBinserisci
        '
        Me.TSBinserisci.Image = CType(resources.GetObject("TSBinserisci.Image"), System.Drawing.Image)
        Me.TSBinserisci.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBinserisci.Name = "TSBinserisci"
        Me.TSBinserisci.Size = New System.Drawing.Size(144, 41)
        Me.TSBinserisci.Text = "Gestione CLE"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 44)
        '
        'TSBmanuale
        '
        Me.TSBmanuale.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBmanualeCLE, Me.TSBistruzioni})
        Me.TSBmanuale.Image = Global.WindowsApplication1.My.Resources.Resources.manuale
        Me.TSBmanuale.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBmanuale.Name = "TSBmanuale"
        Me.TSBmanuale.ShowDropDownArrow = False
        Me.TSBmanuale.Size = New System.Drawing.Size(110, 41)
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
        Me.TSBinfo.Image = Global.WindowsApplication1.My.Resources.Resources.info
        Me.TSBinfo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBinfo.Name = "TSBinfo"
        Me.TSBinfo.Size = New System.Drawing.Size(140, 41)
        Me.TSBinfo.Text = "Informazioni"
        '
        'TSBloginC
        '
        Me.TSBloginC.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBloginC.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBloginC.Name = "TSBloginC"
        Me.TSBloginC.Size = New System.Drawing.Size(29, 29)
        Me.TSBloginC.Text = "Login"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(730, 175)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "main"
        Me.Text = "SoftCLE 3.2"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TSMFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMEsci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMmanuale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMinfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSBloginC As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBinfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSManalisi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMinserisci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBinserisci As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBmanuale As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSBmanualeCLE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBistruzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMmanualeCLE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMistruzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBesci As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

End Class
