''' <summary>
''' The Informazioni box opened from main and from the lists: the program's title and version, read
''' from main's own caption.
''' </summary>
Public Class startup

    Private Sub startup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LBLtitolo.Text = main.Text
        Me.Text = "Informazioni su " & main.Text
    End Sub

    Private Sub BTTchiudi_Click(sender As Object, e As EventArgs) Handles BTTchiudi.Click
        Me.Close()
    End Sub

End Class
