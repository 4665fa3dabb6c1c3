<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class esporta_CLE_new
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
        Me.TXBid_cle = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXBfile = New System.Windows.Forms.TextBox()
        Me.BTTsfoglia = New System.Windows.Forms.Button()
        Me.BTTesporta = New System.Windows.Forms.Button()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CLE da esportare"
        '
        'TXBid_cle
        '
        Me.TXBid_cle.Location = New System.Drawing.Point(200, 17)
        Me.TXBid_cle.Name = "TXBid_cle"
        Me.TXBid_cle.ReadOnly = True
        Me.TXBid_cle.Size = New System.Drawing.Size(100, 25)
        Me.TXBid_cle.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "File di destinazione"
        '
        'TXBfile
        '
        Me.TXBfile.Location = New System.Drawing.Point(200, 52)
        Me.TXBfile.Name = "TXBfile"
        Me.TXBfile.Size = New System.Drawing.Size(300, 25)
        Me.TXBfile.TabIndex = 3
        '
        'BTTsfoglia
        '
        Me.BTTsfoglia.Location = New System.Drawing.Point(510, 50)
        Me.BTTsfoglia.Name = "BTTsfoglia"
        Me.BTTsfoglia.Size = New System.Drawing.Size(90, 30)
        Me.BTTsfoglia.TabIndex = 4
        Me.BTTsfoglia.Text = "Sfoglia..."
        Me.BTTsfoglia.UseVisualStyleBackColor = True
        '
        'BTTesporta
        '
        Me.BTTesporta.Location = New System.Drawing.Point(200, 95)
        Me.BTTesporta.Name = "BTTesporta"
        Me.BTTesporta.Size = New System.Drawing.Size(100, 30)
        Me.BTTesporta.TabIndex = 5
        Me.BTTesporta.Text = "Esporta"
        Me.BTTesporta.UseVisualStyleBackColor = True
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Location = New System.Drawing.Point(310, 95)
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.Size = New System.Drawing.Size(100, 30)
        Me.BTTchiudi.TabIndex = 6
        Me.BTTchiudi.Text = "Chiudi"
        Me.BTTchiudi.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "mdb"
        Me.SaveFileDialog1.Filter = "Database (*.mdb)|*.mdb"
        '
        'esporta_CLE_new
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 140)
        Me.Controls.Add(Me.BTTchiudi)
        Me.Controls.Add(Me.BTTesporta)
        Me.Controls.Add(Me.BTTsfoglia)
        Me.Controls.Add(Me.TXBfile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXBid_cle)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "esporta_CLE_new"
        Me.Text = "Esporta CLE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXBid_cle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXBfile As System.Windows.Forms.TextBox
    Friend WithEvents BTTsfoglia As System.Windows.Forms.Button
    Friend WithEvents BTTesporta As System.Windows.Forms.Button
    Friend WithEvents BTTchiudi As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
