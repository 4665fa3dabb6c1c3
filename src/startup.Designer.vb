<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class startup
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LBLtitolo = New System.Windows.Forms.Label()
        Me.LBLdescrizione = New System.Windows.Forms.Label()
        Me.BTTchiudi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LBLtitolo
        '
        Me.LBLtitolo.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LBLtitolo.Location = New System.Drawing.Point(12, 15)
        Me.LBLtitolo.Name = "LBLtitolo"
        Me.LBLtitolo.Size = New System.Drawing.Size(360, 30)
        Me.LBLtitolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLdescrizione
        '
        Me.LBLdescrizione.Location = New System.Drawing.Point(12, 50)
        Me.LBLdescrizione.Name = "LBLdescrizione"
        Me.LBLdescrizione.Size = New System.Drawing.Size(360, 40)
        Me.LBLdescrizione.Text = "Analisi della Condizione Limite per l'Emergenza (CLE)"
        Me.LBLdescrizione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTTchiudi
        '
        Me.BTTchiudi.Location = New System.Drawing.Point(150, 100)
        Me.BTTchiudi.Name = "BTTchiudi"
        Me.BTTchiudi.Size = New System.Drawing.Size(84, 28)
        Me.BTTchiudi.Text = "Chiudi"
        '
        'startup
        '
        Me.ClientSize = New System.Drawing.Size(384, 140)
        Me.Controls.Add(Me.LBLtitolo)
        Me.Controls.Add(Me.LBLdescrizione)
        Me.Controls.Add(Me.BTTchiudi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "startup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBLtitolo As System.Windows.Forms.Label
    Friend WithEvents LBLdescrizione As System.Windows.Forms.Label
    Friend WithEvents BTTchiudi As System.Windows.Forms.Button
End Class
