' Stand-in for System.Data.OleDb.OleDbDataAdapter and OleDbCommandBuilder (Jet 4.0 provider, not
' available under Mono): fills a DataTable from the SQLite file, and writes its changed rows back
' with the commands that Mono.Data.Sqlite's command builder makes from the select.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter

        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteDataAdapter

        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Sqlite.SelectCommand = SelectCommand.Prepared()
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Sqlite.SelectCommand = SelectCommand.Prepared()
            Return Sqlite.Update(dataTable)
        End Function

    End Class

    Public Class OleDbCommandBuilder

        Private ReadOnly builder As Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            builder = New Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Sqlite)
        End Sub

    End Class

End Namespace
