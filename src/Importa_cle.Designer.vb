<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Importa_cle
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
        Me.TXBfile = New System.Windows.Forms.TextBox()
        Me.BTTsfoglia = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXBcomune = New System.Windows.Forms.TextBox()
        Me.BTTimporta = New System.Windows.Forms.Button()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.DTGnew = New System.Windows.Forms.DataGridView()
        Me.DTGres = New System.Windows.Forms.DataGridView()
        Me.DTGappoggio = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.DTGnew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTGres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTGappoggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File della CLE da importare"
        '
        'TXBfile
        '
        Me.TXBfile.Location = New System.Drawing.Point(250, 17)
        Me.TXBfile.Name = "TXBfile"
        Me.TXBfile.Size = New System.Drawing.Size(260, 25)
        Me.TXBfile.TabIndex = 1
        '
        'BTTsfoglia
        '
        Me.BTTsfoglia.Location = New System.Drawing.Point(520, 15)
        Me.BTTsfoglia.Name = "BTTsfoglia"
        Me.BTTsfoglia.Size = New System.Drawing.Size(90, 30)
        Me.BTTsfoglia.TabIndex = 2
        Me.BTTsfoglia.Text = "Sfoglia..."
        Me.BTTsfoglia.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(263, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Codice della CLE (provincia e comune)"
        '
        'TXBcomune
        '
        Me.TXBcomune.Location = New System.Drawing.Point(250, 52)
        Me.TXBcomune.Name = "TXBcomune"
        Me.TXBcomune.Size = New System.Drawing.Size(100, 25)
        Me.TXBcomune.TabIndex = 4
        '
        'BTTimporta
        '
        Me.BTTimporta.Location = New System.Drawing.Point(250, 95)
        Me.BTTimporta.Name = "BTTimporta"
        Me.BTTimporta.Size = New System.Drawing.Size(100, 30)
        Me.BTTimporta.TabIndex = 5
        Me.BTTimporta.Text = "Importa"
        Me.BTTimporta.UseVisualStyleBackColor = True
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Location = New System.Drawing.Point(360, 95)
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.Size = New System.Drawing.Size(100, 30)
        Me.BTTchiudi.TabIndex = 6
        Me.BTTchiudi.Text = "Chiudi"
        Me.BTTchiudi.UseVisualStyleBackColor = True
        '
        'DTGnew
        '
        Me.DTGnew.AllowUserToAddRows = False
        Me.DTGnew.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGnew.Location = New System.Drawing.Point(640, 10)
        Me.DTGnew.Name = "DTGnew"
        Me.DTGnew.Size = New System.Drawing.Size(300, 120)
        Me.DTGnew.TabIndex = 7
        '
        'DTGres
        '
        Me.DTGres.AllowUserToAddRows = False
        Me.DTGres.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGres.Location = New System.Drawing.Point(950, 10)
        Me.DTGres.Name = "DTGres"
        Me.DTGres.Size = New System.Drawing.Size(300, 120)
        Me.DTGres.TabIndex = 8
        '
        'DTGappoggio
        '
        Me.DTGappoggio.AllowUserToAddRows = False
        Me.DTGappoggio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGappoggio.Location = New System.Drawing.Point(1260, 10)
        Me.DTGappoggio.Name = "DTGappoggio"
        Me.DTGappoggio.Size = New System.Drawing.Size(300, 120)
        Me.DTGappoggio.TabIndex = 9
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Database (*.mdb)|*.mdb|Tutti i file (*.*)|*.*"
        '
        'Importa_cle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 140)
        Me.Controls.Add(Me.DTGappoggio)
        Me.Controls.Add(Me.DTGres)
        Me.Controls.Add(Me.DTGnew)
        Me.Controls.Add(Me.BTTchiudi)
        Me.Controls.Add(Me.BTTimporta)
        Me.Controls.Add(Me.TXBcomune)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BTTsfoglia)
        Me.Controls.Add(Me.TXBfile)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Importa_cle"
        Me.Text = "Importa CLE"
        CType(Me.DTGnew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTGres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTGappoggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BTTsfoglia As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BTTimporta As System.Windows.Forms.Button
    Friend WithEvents BTTchiudi As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
