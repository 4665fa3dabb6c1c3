Imports Mono.Data.Sqlite

' One database for every test: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Test helper: a fresh database, answers to message boxes, reads of the database and of what was opened.</summary>
Public Module Aiuto

    Public messaggi As New List(Of String)

    ''' <summary>The program's default form instances (main, Cle, the lists ...), as its own code reaches them.</summary>
    Friend ReadOnly Property Forme As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property
    Private risposte As DialogResult()
    Private WithEvents orologio As Timer

    Private ReadOnly Property cartella As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    Private ReadOnly Property sorgente As String
        Get
            Return Path.GetDirectoryName(New Uri(GetType(Aiuto).Assembly.CodeBase).LocalPath)
        End Get
    End Property

    Public ReadOnly Property db As String
        Get
            Return Path.Combine(cartella, "CLE_db.MDB")
        End Get
    End Property

    Private Function segnaposto() As IEnumerable(Of String)
        Return Directory.GetFiles(sorgente).Where(Function(x) x.EndsWith(".jpg") OrElse x.EndsWith(".pdf"))
    End Function

    ''' <summary>Removes what the tests made beside the program: databases, stampe\, placeholders.</summary>
    Private Sub pulisci()
        For Each f In Directory.GetFiles(cartella, "*.MDB").Concat(segnaposto().Select(Function(x) Path.Combine(cartella, Path.GetFileName(x))))
            File.Delete(f)
        Next
        If Directory.Exists(Path.Combine(cartella, "stampe")) Then Directory.Delete(Path.Combine(cartella, "stampe"), True)
    End Sub

    ''' <summary>At the end of a test: its forms closed, and what it made beside the program removed.</summary>
    Public Sub fine()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        pulisci()
    End Sub

    ''' <summary>A fresh CLE_db.MDB made from CLE_db.sql, the placeholders the jobs read, no stampe\ and no log.</summary>
    Public Sub nuovo_db()
        pulisci()
        For Each f In segnaposto
            File.Copy(f, Path.Combine(cartella, Path.GetFileName(f)), True)
        Next
        SqliteConnection.CreateFile(db)
        esegui(File.ReadAllText(Path.Combine(sorgente, "CLE_db.sql")))
        If File.Exists(registro) Then File.Delete(registro)
        messaggi.Clear()
    End Sub

    ''' <summary>The CLE 057002 (Lazio, Rieti, Amatrice) in Indice and Metadati, chosen in Cle.</summary>
    Public Function nuova_CLE() As String
        esegui("INSERT INTO Indice VALUES ('01/02/2024','Lazio','12','Rieti','057','Amatrice','002','Comune','Tecnico','Rossi','057002')")
        esegui("INSERT INTO Metadati (id_metadato) VALUES ('057002M1')")
        Forme.Cle.TXBid_CLE.Text = "057002"
        Return "057002"
    End Function

    ''' <summary>The next message boxes are answered in turn (the last answer repeats).</summary>
    Public Sub rispondi(ParamArray r As DialogResult())
        risposte = r
        If orologio Is Nothing Then
            orologio = New Timer With {.Interval = 50}
        End If
        orologio.Start()
    End Sub

    Private Sub orologio_Tick(sender As Object, e As EventArgs) Handles orologio.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name.Contains("MessageBox") AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                messaggi.Add(testo(f))
                f.DialogResult = risposte(Math.Min(messaggi.Count - 1, risposte.Length - 1))
            End If
        Next
    End Sub

    Private Function testo(f As Form) As String
        For Each c In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If c.FieldType Is GetType(String) AndAlso c.Name.ToLower().Contains("text") Then Return CStr(c.GetValue(f))
        Next
        Return f.Text
    End Function

    Private Function comando(conn As SqliteConnection, sql As String, valori As Object()) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, conn)
        For Each v In valori
            cmd.Parameters.Add(New SqliteParameter With {.Value = v})
        Next
        Return cmd
    End Function

    Public Sub esegui(sql As String, ParamArray valori As Object())
        Using conn As New SqliteConnection("Data Source=" & db)
            conn.Open()
            comando(conn, sql, valori).ExecuteNonQuery()
        End Using
    End Sub

    Public Function valore(sql As String, ParamArray valori As Object()) As Object
        Using conn As New SqliteConnection("Data Source=" & db)
            conn.Open()
            Return comando(conn, sql, valori).ExecuteScalar()
        End Using
    End Function

    Public Function righe(sql As String, ParamArray valori As Object()) As Integer
        Using conn As New SqliteConnection("Data Source=" & db)
            conn.Open()
            Dim n = 0
            Using dr = comando(conn, sql, valori).ExecuteReader()
                While dr.Read()
                    n += 1
                End While
            End Using
            Return n
        End Using
    End Function

    ''' <summary>The log that the shell and reader stand-ins write.</summary>
    Private ReadOnly Property registro As String
        Get
            Return Path.Combine(If(Environment.GetEnvironmentVariable("TMPDIR"), "/tmp"), "AcroRd32.log")
        End Get
    End Property

    ''' <summary>The files and folders that the shell or the reader stand-in was asked to open.</summary>
    Public Function aperti() As List(Of String)
        If Not File.Exists(registro) Then Return New List(Of String)
        Return File.ReadAllLines(registro).ToList()
    End Function

    ''' <summary>The text of a PDF, by pdftotext.</summary>
    Public Function testo_pdf(percorso As String) As String
        ' The framework's Process (the program's own Process is the shell stand-in).
        Dim tipo = GetType(Diagnostics.ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
        Dim info = New Diagnostics.ProcessStartInfo("pdftotext", """" & percorso & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim p As Object = tipo.GetMethod("Start", {GetType(Diagnostics.ProcessStartInfo)}).Invoke(Nothing, {info})
        Dim t = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return t
    End Function

    ''' <summary>Shows the form and raises Activated, as the window manager does when it comes to the front.</summary>
    Public Sub attiva(f As Form)
        f.Show()
        Dim m = GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        m.Invoke(f, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>A click on a cell of row riga of the grid, as the user makes it.</summary>
    Public Sub clic_cella(g As DataGridView, riga As Integer, Optional colonna As Integer = 0)
        g.CurrentCell = g.Rows(riga).Cells(colonna)
        Dim m = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        m.Invoke(g, {New DataGridViewCellEventArgs(colonna, riga)})
    End Sub

End Module
