' Stand-in for the Windows shell behind System.Diagnostics.Process: Mono 6.8 cannot shell-open a
' folder or a document. This class takes the place of the framework's Process in the program (a
' source type wins over a referenced one), with only the members the program calls. A program
' (a name found on PATH, such as the reader stand-in stubs/AcroRd32.exe, or an existing .exe) is
' handed on to the real Process (its arguments with \ turned into /, as Mono would read \ as an
' escape), and Start waits up to 5 s for it to end, so its report is written when Start returns
' (the reader stand-in ends at once); a folder or a document is reported, not opened: the line
'   open <path>
' (\ turned into /) is appended to ${TMPDIR:-/tmp}/AcroRd32.log, the reader stand-in's log. A path
' that does not exist throws, as the shell does.
Namespace Global.System.Diagnostics

    Friend Class Process
        Implements IDisposable
        Public Property StartInfo As New ProcessStartInfo
        Private vero As IDisposable

        Public Function Start() As Boolean
            Dim nome As String = StartInfo.FileName.Replace("\", "/")
            If IO.Directory.Exists(nome) OrElse (IO.File.Exists(nome) AndAlso Not nome.ToLowerInvariant().EndsWith(".exe")) Then
                IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetTempPath(), "AcroRd32.log"), "open " & nome & Environment.NewLine)
                Return True
            End If
            Dim programma As String = If(IO.File.Exists(nome), nome, Nothing)
            For Each cartella As String In If(nome.Contains("/"), New String() {}, Environment.GetEnvironmentVariable("PATH").Split(":"c))
                If programma Is Nothing AndAlso IO.File.Exists(IO.Path.Combine(cartella, nome)) Then programma = IO.Path.Combine(cartella, nome)
            Next
            If programma Is Nothing Then Throw New ComponentModel.Win32Exception(2, "The system cannot find the file specified")
            Dim psi As New ProcessStartInfo(programma, StartInfo.Arguments.Replace("\", "/")) With {.UseShellExecute = False}
            Dim reale As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
            Try
                vero = CType(reale.GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {psi}), IDisposable)
            Catch ex As Reflection.TargetInvocationException
                Throw ex.InnerException
            End Try
            CallByName(vero, "WaitForExit", CallType.Method, 5000)
            Return True
        End Function

        Public Shared Function Start(fileName As String) As Process
            Dim p As New Process
            p.StartInfo.FileName = fileName
            p.Start()
            Return p
        End Function

        Public Sub Close()
            If vero IsNot Nothing Then vero.Dispose()
            vero = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
