' Deletes every file directly inside stampe\CLE_<id>\archivio_US under the startup folder, taking
' the id from Cle.TXBid_CLE; subfolders and the folder itself remain.
Imports System.Data.OleDb
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.IO
Partial Public Class Unità
    Inherits System.Windows.Forms.Form

    Private Sub cancella_schede()
        Dim cartella As String = ""
        Dim path As String
        path = Application.StartupPath
        cartella = path & "\stampe\CLE_" & Cle.TXBid_CLE.Text & "\archivio_US"
        SvuotaDir(cartella)
    End Sub


    Public Sub SvuotaDir(ByVal cartella As String)
        Dim d As New DirectoryInfo(cartella)
        ' A missing folder makes GetFiles throw DirectoryNotFoundException.
        For Each f As FileInfo In d.GetFiles()
            f.Delete()
        Next

    End Sub

End Class
