' Stand-in for System.Data.OleDb.OleDbCommand with the Jet 4.0 (Access) provider, which Mono does
' not have. It runs the program's SQL on the SQLite file through Mono.Data.Sqlite. As Jet does,
' the "?" markers take the parameters by position, and a parameter given as text for a number or
' date column becomes that column's type by the user's locale ("125,500" is 125.5 and
' "15/12/2026" a date for a French user; a time alone falls on 30/12/1899).
Namespace Global.System.Data.OleDb

    Public Class OleDbCommand

        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteCommand

        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader())
        End Function

        ' The SQLite command for this text and these parameters, bound in order of the markers.
        Friend Function Prepared() As Mono.Data.Sqlite.SqliteCommand
            Sqlite.Connection = Connection.Sqlite
            Sqlite.CommandText = CommandText
            Sqlite.Parameters.Clear()
            Dim columns As List(Of String()) = MarkerColumns(CommandText)
            For i As Integer = 0 To Parameters.Count - 1
                Dim value As Object = Parameters(i).Value
                If TypeOf value Is String AndAlso i < columns.Count AndAlso columns(i) IsNot Nothing Then
                    value = FromText(CStr(value), Connection.ColumnType(columns(i)(0), columns(i)(1)))
                End If
                Sqlite.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
            Next
            Return Sqlite
        End Function

        ' For each "?" of the SQL, the {table, column} it is compared with or assigned to.
        Private Shared Function MarkerColumns(ByVal sql As String) As List(Of String())
            Dim result As New List(Of String())
            Dim opts = Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline
            Dim insert = Text.RegularExpressions.Regex.Match(sql, "^\s*insert\s+into\s+(\w+)\s*\(([^)]*)\)\s*values\s*\((.*)\)", opts)
            If insert.Success Then
                Dim names As String() = insert.Groups(2).Value.Split(","c)
                Dim values As String() = insert.Groups(3).Value.Split(","c)
                For i As Integer = 0 To Math.Min(names.Length, values.Length) - 1
                    If values(i).Trim() = "?" Then result.Add({insert.Groups(1).Value, names(i).Trim()})
                Next
                Return result
            End If
            Dim table As String = Text.RegularExpressions.Regex.Match(sql, "\b(?:update|from)\s+(\w+)", opts).Groups(1).Value
            Dim position As Integer = sql.IndexOf("?"c)
            Do While position >= 0
                Dim compared = Text.RegularExpressions.Regex.Match(sql.Substring(0, position), "(\w+)\s*(?:=|<>|<=|>=|<|>)\s*$")
                result.Add(If(compared.Success, {table, compared.Groups(1).Value}, Nothing))
                position = sql.IndexOf("?"c, position + 1)
            Loop
            Return result
        End Function

        ' Jet's reading of a text value for a column of the given declared type, by the locale.
        Private Shared Function FromText(ByVal value As String, ByVal type As String) As Object
            type = If(type, "").ToUpperInvariant()
            If type.Contains("INT") Then Return CLng(value)
            If type.Contains("CURRENCY") OrElse type.Contains("DOUBLE") OrElse type.Contains("DECIMAL") Then Return CDec(value)
            If type.Contains("DATE") OrElse type.Contains("TIME") Then
                Dim d As Date = CDate(value)
                If d.Date = Date.MinValue Then d = New Date(1899, 12, 30).Add(d.TimeOfDay)
                Return d
            End If
            Return value
        End Function

    End Class

End Namespace
