''' <summary>
''' Main window form that first checks the decimal separator of the current culture and closes
''' itself if it is a comma. It then routes each menu item and its matching toolbar button to one
''' shared action: a new startup window, the Cle form in place of this one, a PDF opened in Acrobat
''' Reader, or closing.
''' </summary>
Public Class main

    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '----------- VERIFICA PRESENZA DI CANCELLETTO VIRGOLA PER SEPARATORE DECIMALE
        Dim canc As Short
        ' Asc takes the code of the separator's first character, and 44 is the comma, so any
        ' culture with a comma separator gets the warning.
        canc = Asc(System.Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)
        If canc = 44 Then
            MessageBox.Show("Il computer utilizza come separatore decimale la virgola: per coerenza con le impostazioni del software, impostare come separatore decimale il punto", "", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            ' Closing during Load stops the form before it appears, so the user must change the
            ' regional setting and start again.
            Me.Close()
        End If

    End Sub

    ' ------------------ BOTTONE INFO
    Private Sub TSMinfo_Click(sender As Object, e As EventArgs) Handles TSMinfo.Click
        ' A new startup instance is made on every click, so repeated clicks open several windows.
        Dim startup As New WindowsApplication1.startup
        startup.Show()

    End Sub

    Private Sub TSBinfo_Click(sender As Object, e As EventArgs) Handles TSBinfo.Click
        Dim startup As New WindowsApplication1.startup
        startup.Show()
    End Sub
    ' --------------- APRI MANUALE
    Private Sub aprimanuale()
        Dim p As Process
        p = New Process()
        With p.StartInfo
            ' The doubled quotes put literal quotes around the path, so a startup folder
            ' containing spaces stays a single argument.
            .Arguments = """" & Application.StartupPath & "\" & "Manuale.pdf" & """"
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            ' The bare executable name is left for the shell to resolve; if it cannot, Start
            ' throws.
            .FileName = "AcroRd32.exe"
        End With
        p.Start()

        ' Close and Dispose free only this Process object, and the reader keeps running.
        p.Close()
        p.Dispose()
    End Sub
    '----------------- APRI ISTRUZIONI
    Private Sub apristruzioni()
        Dim p As Process
        p = New Process()
        With p.StartInfo
            .Arguments = """" & Application.StartupPath & "\" & "Istruzioni.pdf" & """"
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .FileName = "AcroRd32.exe"
        End With
        p.Start()

        p.Close()
        p.Dispose()
    End Sub

    'MENU TOOLSTRIP 
    Private Sub TSMinserisci_Click(sender As Object, e As EventArgs) Handles TSMinserisci.Click
        ' Hide, not Close, keeps this form's instance alive while Cle is shown.
        Cle.Show()
        Me.Hide()
    End Sub
    Private Sub TSBinserisci_Click(sender As Object, e As EventArgs) Handles TSBinserisci.Click
        Cle.Show()
        Me.Hide()
    End Sub
    Private Sub TSBmanualeCLE_Click(sender As Object, e As EventArgs) Handles TSBmanualeCLE.Click
        Call aprimanuale()
    End Sub
    Private Sub TSMmanualeCLE_Click(sender As Object, e As EventArgs) Handles TSMmanualeCLE.Click
        Call aprimanuale()
    End Sub
    Private Sub TSBistruzioni_Click(sender As Object, e As EventArgs) Handles TSBistruzioni.Click
        Call apristruzioni()
    End Sub
    Private Sub TSMistruzioni_Click(sender As Object, e As EventArgs) Handles TSMistruzioni.Click
        Call apristruzioni()
    End Sub
    '-----------------------------------------
    Private Sub TSBesci_Click(sender As Object, e As EventArgs) Handles TSBesci.Click
        Me.Close()
    End Sub

    Private Sub TSMEsci_Click(sender As Object, e As EventArgs) Handles TSMEsci.Click
        Me.Close()
    End Sub


End Class
