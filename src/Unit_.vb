' Handles this form's menu and toolbar commands, where each menu item and its toolbar button call
' one shared helper. Two helpers launch AcroRd32.exe on a PDF kept beside the executable. Another
' opens the record's archive folder in the shell, creating it first if it is missing. Printing
' runs stampatutto and then opens that folder, and importing shows Importa_US before closing this
' form.
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.IO
Imports System.Web
Partial Public Class Unità
    Inherits System.Windows.Forms.Form

   
    Private Sub aprimanuale()
        Dim myProcess As New Process
        With myProcess.StartInfo
            ' The path is wrapped in double quotes so a startup folder with spaces reaches the
            ' reader as one argument.
            .Arguments = """" & Application.StartupPath() & "\Manuale.pdf"""
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .FileName = "AcroRd32.exe"
        End With
        myProcess.Start()
        ' Close and Dispose release only this Process object, and the launched reader keeps
        ' running.
        myProcess.Close()
        myProcess.Dispose()
    End Sub


    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        apristruzioni()
    End Sub

    Private Sub TSBistruzioni_Click(sender As Object, e As EventArgs) Handles TSBistruzioni.Click
        apristruzioni()
    End Sub
    Private Sub apristruzioni()
        Dim myProcess As New Process
        With myProcess.StartInfo
            .Arguments = """" & Application.StartupPath() & "\Istruzioni.pdf"""
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .FileName = "AcroRd32.exe"
        End With
        myProcess.Start()
        myProcess.Close()
        myProcess.Dispose()
    End Sub

    Private Sub TSBimporta_Click(sender As Object, e As EventArgs) Handles TSBimporta.Click
        Importa_US.Show()
        ' Importa_US is shown before this form closes, so the new window is already open when this
        ' one goes away.
        Me.Close()

    End Sub

    Private Sub ImportaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportaToolStripMenuItem.Click
        Importa_US.Show()
        Me.Close()
    End Sub
    Private Sub TSMcartella_Click(sender As Object, e As EventArgs) Handles TSMcartella.Click
        apri_stampa()
    End Sub

    Private Sub TSBcartella_Click(sender As Object, e As EventArgs) Handles TSBcartella.Click
        apri_stampa()
    End Sub
    Private Sub apri_stampa()
        Dim pathword As String = Application.StartupPath
        ' The folder follows the current text of Cle.TXBid_CLE, so id 7 gives
        ' <startup>\stampe\CLE_7\archivio_US.
        Dim stampapath As String = pathword & "\stampe\" & "CLE_" & Cle.TXBid_CLE.Text & "\archivio_US"
        If Directory.Exists(stampapath) = "True" Then
            Process.Start(stampapath)
        Else
            ' CreateDirectory also builds any missing parent such as stampe, so Process.Start gets
            ' an existing path.
            System.IO.Directory.CreateDirectory(stampapath)
            Process.Start(stampapath)
        End If
    End Sub
    Private Sub TSMstampa_Click(sender As Object, e As EventArgs) Handles TSMstampa.Click
        stampatutto()
        apri_stampa()
    End Sub

    Private Sub TSBstampe_Click(sender As Object, e As EventArgs) Handles TSBstampe.Click
        stampatutto()
        apri_stampa()

    End Sub
    Private Sub stampatutto()
        Me.Cursor = Cursors.WaitCursor
        Dim pathword As String = Application.StartupPath

        ' Both branches call cancella_schede and then recupero_dati, and the else branch only
        ' creates the folder first.
        If Directory.Exists(pathword & "\stampe\" & "CLE_" & Cle.TXBid_CLE.Text & "\archivio_US") = "True" Then
            cancella_schede()
            recupero_dati()
            Me.Cursor = Cursors.Default
        Else
            System.IO.Directory.CreateDirectory(pathword & "\stampe\" & "CLE_" & Cle.TXBid_CLE.Text & "\archivio_US")
            cancella_schede()
            recupero_dati()
            Me.Cursor = Cursors.Default
        End If

    End Sub
End Class
