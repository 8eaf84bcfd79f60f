' Stand-in for System.Data.OleDb.OleDbParameter and OleDbParameterCollection (Jet 4.0 provider,
' not available under Mono): a named value; as with Jet the name is not used, the position is.
Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter(parameterName, value)
            Add(parameter)
            Return parameter
        End Function
    End Class

End Namespace
