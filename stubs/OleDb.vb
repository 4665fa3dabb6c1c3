' Stand-in for the Jet database engine (Provider=Microsoft.Jet.OLEDB.4.0 through System.Data.OleDb),
' which cannot be had here: Mono's OleDb throws NotImplementedException. These classes take the place
' of the framework's ones (a source type wins over a referenced one) and hand on to a SQLite file
' through Mono.Data.Sqlite, with only the members the program calls. They do Jet's work for these
' callers: the file is the connection string's data source (\ turned into /, name found whatever its
' case, a missing file fails), & in SQL becomes ||, DELETE * FROM becomes DELETE FROM, ? binds by
' position. Column type words of src/CLE_db.sql: YESNO reads -1/0 (GetValue), True/False (GetBoolean,
' Fill) from any stored 1, -1, 0, "True", "False" (NULL is No); DATETEXT keeps a date as text (a Date
' parameter is written dd/MM/yyyy [HH:mm:ss]) and reads back a Date parsed in the current culture;
' INTEGER reads Integer, REAL Double, TEXT String.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Private ReadOnly connString As String
        Friend Sqlite As SqliteConnection

        Public Sub New(connectionString As String)
            connString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = ""
            ' Only the Data Source key is read; every other key, such as Provider or a database
            ' password, is ignored, whereas the framework passes the whole string to the named
            ' provider.
            For Each parte As String In connString.Split(";"c)
                Dim kv() As String = parte.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().ToLowerInvariant() = "data source" Then path = kv(1).Trim().Replace("\", "/")
            Next
            If Not IO.File.Exists(path) Then
                Dim cartella As String = IO.Path.GetDirectoryName(path)
                If cartella <> "" AndAlso IO.Directory.Exists(cartella) Then
                    For Each f As String In IO.Directory.GetFiles(cartella)
                        If String.Equals(IO.Path.GetFileName(f), IO.Path.GetFileName(path), StringComparison.OrdinalIgnoreCase) Then path = f
                    Next
                End If
                If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("Could not find file '" & path & "'.", path)
            End If
            Dim c As New SqliteConnection("Data Source=" & path)
            c.Open()
            Sqlite = c
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ' Restrictions: catalog, schema, table name, table type. Rows: the same four, name at index 2.
        Public Function GetSchema(collectionName As String, restrictionValues() As String) As DataTable
            ' collectionName is ignored, so every call returns the table and view list, unlike the
            ' framework, which returns the collection that is named; catalog and schema
            ' restrictions are ignored too.
            Dim t As New DataTable("Tables")
            For Each nome As String In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                t.Columns.Add(nome, GetType(String))
            Next
            Using cmd As New SqliteCommand("SELECT name, upper(type) FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite%' ORDER BY name", Sqlite)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        If Passa(restrictionValues, 2, r.GetString(0)) AndAlso Passa(restrictionValues, 3, r.GetString(1)) Then t.Rows.Add(Nothing, Nothing, r.GetString(0), r.GetString(1))
                    End While
                End Using
            End Using
            Return t
        End Function

        Private Shared Function Passa(restr() As String, i As Integer, valore As String) As Boolean
            Return restr Is Nothing OrElse restr.Length <= i OrElse restr(i) Is Nothing OrElse String.Equals(restr(i), valore, StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Items.Add(p)
            Return p
        End Function

        Public Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .OleDbType = oleDbType}
            Items.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' Jet's SQL in SQLite's words: & joins text outside quotes, DELETE * FROM.
        Friend Shared Function Traduci(sql As String) As String
            Dim sb As New Text.StringBuilder
            Dim apice As Char = Nothing
            For Each ch As Char In sql
                If apice <> Nothing Then
                    If ch = apice Then apice = Nothing
                    sb.Append(ch)
                ElseIf ch = "'"c OrElse ch = """"c Then
                    apice = ch
                    sb.Append(ch)
                ElseIf ch = "["c Then
                    apice = "]"c
                    sb.Append(ch)
                ElseIf ch = "&"c Then
                    sb.Append("||")
                Else
                    sb.Append(ch)
                End If
            Next
            Return Text.RegularExpressions.Regex.Replace(sb.ToString(), "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", Text.RegularExpressions.RegexOptions.IgnoreCase)
        End Function

        Private Function Prepara() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
            Dim cmd As New SqliteCommand(Traduci(CommandText), Connection.Sqlite)
            For Each p As OleDbParameter In Parameters.Items
                Dim v As Object = p.Value
                If v Is Nothing Then
                    v = DBNull.Value
                ElseIf TypeOf v Is Boolean Then
                    v = If(CBool(v), -1, 0)
                ElseIf TypeOf v Is Date Then
                    Dim d As Date = CDate(v)
                    v = d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss"), Globalization.CultureInfo.InvariantCulture)
                ElseIf TypeOf v Is Single Then
                    v = CDbl(CDec(v))
                End If
                ' OleDbType is never used here, so a parameter made by Add(name, type) is bound as
                ' whatever its Value holds, whereas the framework converts the value to that type.
                cmd.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            Return cmd
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Using cmd As SqliteCommand = Prepara()
                Return New OleDbDataReader(cmd.ExecuteReader())
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = Prepara()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function
    End Class

    ' It reads all rows at once and lets SQLite go, so no open reader keeps other connections from
    ' writing (Jet let them).
    Public Class OleDbDataReader
        Implements IDisposable
        Private ReadOnly nomi As New List(Of String)
        Private ReadOnly tipi As New List(Of String)
        Private ReadOnly righe As New List(Of Object())
        Private riga As Object() = Nothing

        Friend Sub New(r As SqliteDataReader)
            For i As Integer = 0 To r.FieldCount - 1
                nomi.Add(r.GetName(i))
                tipi.Add(If(r.GetDataTypeName(i), "").ToUpperInvariant())
            Next
            While r.Read()
                Dim valori(r.FieldCount - 1) As Object
                For i As Integer = 0 To r.FieldCount - 1
                    valori(i) = Grezzo(r, i)
                Next
                righe.Add(valori)
            End While
            r.Close()
        End Sub

        ' The stored value as SQLite holds it (text, whole number, real), before the column type speaks.
        Private Function Grezzo(r As SqliteDataReader, i As Integer) As Object
            If r.IsDBNull(i) Then Return DBNull.Value
            Try
                Return r.GetString(i)
            Catch ex As InvalidCastException
            End Try
            If tipi(i) = "REAL" Then Return r.GetDouble(i)
            Return r.GetValue(i)
        End Function

        Public Function Read() As Boolean
            riga = Nothing
            If righe.Count = 0 Then Return False
            riga = righe(0)
            righe.RemoveAt(0)
            Return True
        End Function

        Public Sub Close()
            ' Close only empties the remaining rows, so Read then returns False and the current
            ' row can still be read, where the framework's closed reader throws
            ' InvalidOperationException.
            righe.Clear()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Friend ReadOnly Property FieldCount As Integer
            Get
                Return nomi.Count
            End Get
        End Property

        Friend Function GetName(i As Integer) As String
            Return nomi(i)
        End Function

        ' The type a Fill column gets, as Jet would give it.
        Friend Function GetFieldType(i As Integer) As Type
            Select Case tipi(i)
                Case "YESNO" : Return GetType(Boolean)
                Case "DATETEXT" : Return GetType(Date)
                Case "INTEGER" : Return GetType(Integer)
                Case "REAL" : Return GetType(Double)
                Case "TEXT" : Return GetType(String)
                Case Else : Return GetType(Object)
            End Select
        End Function

        Private Function Grezzo(i As Integer) As Object
            If riga Is Nothing Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return riga(i)
        End Function

        Private Function Sì(i As Integer) As Boolean
            Dim v As Object = Grezzo(i)
            If TypeOf v Is DBNull Then Return False
            If TypeOf v Is String Then
                Dim s As String = CStr(v).Trim()
                Dim n As Double
                If Double.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, n) Then Return n <> 0
                Return String.Equals(s, "True", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(s, "Yes", StringComparison.OrdinalIgnoreCase)
            End If
            Return Convert.ToDouble(v) <> 0
        End Function

        ' The value as Fill puts it in its column (YESNO as Boolean), otherwise as GetValue gives it.
        Friend Function ValoreFill(i As Integer) As Object
            If tipi(i) = "YESNO" Then Return Sì(i)
            Return GetValue(i)
        End Function

        Public Function GetValue(i As Integer) As Object
            Dim v As Object = Grezzo(i)
            Select Case tipi(i)
                Case "YESNO"
                    Return If(Sì(i), -1, 0)
                Case "DATETEXT"
                    If TypeOf v Is DBNull OrElse CStr(v).Trim() = "" Then Return DBNull.Value
                    Return CDate(v)
                Case "INTEGER", "REAL"
                    If TypeOf v Is String Then
                        If CStr(v).Trim() = "" Then Return DBNull.Value
                        If tipi(i) = "REAL" Then Return CDbl(v)
                        Return CInt(v)
                    End If
            End Select
            If TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then Return CInt(v)
            Return v
        End Function

        Default Public ReadOnly Property Item(i As Integer) As Object
            Get
                Return GetValue(i)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                For i As Integer = 0 To nomi.Count - 1
                    If String.Equals(nomi(i), name, StringComparison.OrdinalIgnoreCase) Then Return GetValue(i)
                Next
                Throw New IndexOutOfRangeException(name)
            End Get
        End Property

        Public Function GetString(i As Integer) As String
            Dim v As Object = GetValue(i)
            If TypeOf v Is DBNull Then Throw New InvalidCastException("Specified cast is not valid.")
            ' Any non-null value is turned into text here, so an INTEGER 5 gives "5", whereas the
            ' framework's GetString throws InvalidCastException for a column that does not hold
            ' text.
            Return Convert.ToString(v)
        End Function

        Public Function GetDateTime(i As Integer) As Date
            Return CDate(GetValue(i))
        End Function

        Public Function GetBoolean(i As Integer) As Boolean
            ' A NULL gives False here, and any numeric column is accepted, where the framework
            ' throws InvalidCastException on DBNull or on a column that is not Boolean.
            Return Sì(i)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            If Not dataSet.Tables.Contains(srcTable) Then dataSet.Tables.Add(srcTable)
            Return Fill(dataSet.Tables(srcTable))
        End Function

        ' Like the framework's, it opens a closed connection and closes it again.
        Public Function Fill(dataTable As DataTable) As Integer
            Dim conn As OleDbConnection = SelectCommand.Connection
            Dim chiusa As Boolean = conn.State <> ConnectionState.Open
            If chiusa Then conn.Open()
            Dim n As Integer = 0
            Try
                Using r As OleDbDataReader = SelectCommand.ExecuteReader()
                    For i As Integer = 0 To r.FieldCount - 1
                        If Not dataTable.Columns.Contains(r.GetName(i)) Then dataTable.Columns.Add(r.GetName(i), r.GetFieldType(i))
                    Next
                    While r.Read()
                        Dim riga As DataRow = dataTable.NewRow()
                        For i As Integer = 0 To r.FieldCount - 1
                            riga(r.GetName(i)) = r.ValoreFill(i)
                        Next
                        ' Added rows keep RowState Added, because AcceptChanges is never called,
                        ' whereas the framework's Fill accepts changes by default and leaves them
                        ' Unchanged.
                        dataTable.Rows.Add(riga)
                        n += 1
                    End While
                End Using
            Finally
                If chiusa Then conn.Close()
            End Try
            Return n
        End Function
    End Class

End Namespace
