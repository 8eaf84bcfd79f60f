' Stand-in for System.Data.OleDb.OleDbConnection with the Jet 4.0 (Access) provider, which Mono
' does not have. PrintCheck.mdb is an SQLite file here: the connection string's Data Source
' (|DataDirectory|, backslashes) becomes a file path opened through Mono.Data.Sqlite, and, as
' with Jet, a missing file makes Open fail instead of creating an empty database.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteConnection
        Private _connectionString As String = ""
        Private ReadOnly columnTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                Dim jet As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                Dim source As Object = Nothing
                If jet.TryGetValue("Data Source", source) Then
                    Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                    Dim path As String = CStr(source).Replace("|DataDirectory|", dataDirectory).Replace("\", "/")
                    Sqlite.ConnectionString = "Data Source=" & path & ";FailIfMissing=True"
                End If
                columnTypes.Clear()
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        ' The declared type of a table's column (e.g. DATETIME, CURRENCY), read once from the file.
        Friend Function ColumnType(ByVal table As String, ByVal column As String) As String
            If Not columnTypes.ContainsKey(table & "." & column) Then
                Dim wasClosed As Boolean = (Sqlite.State = ConnectionState.Closed)
                If wasClosed Then Sqlite.Open()
                Using pragma As New Mono.Data.Sqlite.SqliteCommand("PRAGMA table_info(""" & table & """)", Sqlite)
                    Using reader = pragma.ExecuteReader()
                        Do While reader.Read()
                            columnTypes(table & "." & reader("name").ToString()) = reader("type").ToString()
                        Loop
                    End Using
                End Using
                If wasClosed Then Sqlite.Close()
            End If
            Dim type As String = Nothing
            columnTypes.TryGetValue(table & "." & column, type)
            Return type
        End Function

    End Class

End Namespace
