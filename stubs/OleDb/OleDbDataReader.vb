' Stand-in for System.Data.OleDb.OleDbDataReader (Jet 4.0 provider, not available under Mono):
' reads the rows of an SQLite query, each value typed by its column (Date, Decimal, text...).
Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader

        Private ReadOnly reader As Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal reader As Mono.Data.Sqlite.SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return reader(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property

        Public Sub Close()
            reader.Close()
        End Sub

    End Class

End Namespace
