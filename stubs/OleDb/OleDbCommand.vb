' Stand-in for System.Data.OleDb's OleDbCommand, which Mono does not implement: it runs the Access
' SQL on SQLite, binding the ? marks by position as OLE DB does.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class OleDbCommand

        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        ' Access writes "DELETE * FROM", which SQLite reads as "DELETE FROM".
        Friend Function Preparar() As SqliteCommand
            Dim comando As SqliteCommand = Connection.Inner.CreateCommand()
            comando.CommandText = Regex.Replace(CommandText, "^\s*DELETE\s+\*\s+FROM", "DELETE FROM", RegexOptions.IgnoreCase)
            For Each valor As Object In Parameters.Valores
                comando.Parameters.Add(New SqliteParameter() With {.Value = valor})
            Next
            Return comando
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Preparar().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Preparar().ExecuteNonQuery()
        End Function

    End Class

    Friend NotInheritable Class OleDbParameterCollection

        Friend ReadOnly Valores As New List(Of Object)

        ' OLE DB ignores the name: the values are bound in the order they are added.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Valores.Add(value)
        End Sub

    End Class

End Namespace
