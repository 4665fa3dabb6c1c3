Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class Edifici_strategici
    Inherits System.Windows.Forms.Form

    Private Sub cancella_schede()
        Dim path As String = ""
        Dim path_cle As String = Application.StartupPath
        path = path_cle & "\stampe\CLE_" & Cle.TXBid_CLE.Text & "\archivio_ES"
        SvuotaDir(path)
    End Sub
    Sub SvuotaDir(ByVal cartella As String)
        Dim rDirInfo As New System.IO.DirectoryInfo(cartella)
        Dim rFileInfo As System.IO.FileInfo
        ' Deletes top-level files only, leaving subfolders; a missing folder throws
        ' DirectoryNotFoundException.
        For Each rFileInfo In rDirInfo.GetFiles()
            ' A failed delete throws, leaving the remaining files in place.
            rFileInfo.Delete()
        Next
    End Sub
End Class
