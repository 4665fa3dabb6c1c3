<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Importa_US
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXBfile = New System.Windows.Forms.TextBox()
        Me.BTTsfoglia = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBcomune = New System.Windows.Forms.TextBox()
        Me.BTTimporta = New System.Windows.Forms.Button()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Le schede US della CLE indicata sono sostituite da quelle del file."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "File da importare"
        '
        'TXBfile
        '
        Me.TXBfile.Location = New System.Drawing.Point(160, 45)
        Me.TXBfile.Name = "TXBfile"
        Me.TXBfile.Size = New System.Drawing.Size(330, 25)
        Me.TXBfile.TabIndex = 0
        '
        'BTTsfoglia
        '
        Me.BTTsfoglia.Location = New System.Drawing.Point(500, 43)
        Me.BTTsfoglia.Name = "BTTsfoglia"
        Me.BTTsfoglia.Size = New System.Drawing.Size(90, 29)
        Me.BTTsfoglia.TabIndex = 1
        Me.BTTsfoglia.Text = "Sfoglia..."
        Me.BTTsfoglia.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Codice della CLE"
        '
        'TXBcomune
        '
        Me.TXBcomune.Location = New System.Drawing.Point(160, 81)
        Me.TXBcomune.MaxLength = 6
        Me.TXBcomune.Name = "TXBcomune"
        Me.TXBcomune.Size = New System.Drawing.Size(80, 25)
        Me.TXBcomune.TabIndex = 2
        '
        'BTTimporta
        '
        Me.BTTimporta.Location = New System.Drawing.Point(390, 125)
        Me.BTTimporta.Name = "BTTimporta"
        Me.BTTimporta.Size = New System.Drawing.Size(95, 30)
        Me.BTTimporta.TabIndex = 3
        Me.BTTimporta.Text = "Importa"
        Me.BTTimporta.UseVisualStyleBackColor = True
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Location = New System.Drawing.Point(495, 125)
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.Size = New System.Drawing.Size(95, 30)
        Me.BTTchiudi.TabIndex = 4
        Me.BTTchiudi.Text = "Chiudi"
        Me.BTTchiudi.UseVisualStyleBackColor = True
        '
        'Importa_US
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 170)
        Me.Controls.Add(Me.BTTchiudi)
        Me.Controls.Add(Me.BTTimporta)
        Me.Controls.Add(Me.TXBcomune)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BTTsfoglia)
        Me.Controls.Add(Me.TXBfile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Importa_US"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa schede US"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXBfile As System.Windows.Forms.TextBox
    Friend WithEvents BTTsfoglia As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBcomune As System.Windows.Forms.TextBox
    Friend WithEvents BTTimporta As System.Windows.Forms.Button
    Friend WithEvents BTTchiudi As System.Windows.Forms.Button
End Class
