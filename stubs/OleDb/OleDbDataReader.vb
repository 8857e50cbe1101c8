' Stand-in for System.Data.OleDb's OleDbDataReader, which Mono does not implement: it reads the
' rows of an SQLite query.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class OleDbDataReader

        Private ReadOnly Inner As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Inner = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Inner.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return Inner.Read()
        End Function

        Public Function GetValue(ByVal ordinal As Integer) As Object
            Return Inner.GetValue(ordinal)
        End Function

        ' As OLE DB, GetString throws for a column that is not text or is NULL.
        Public Function GetString(ByVal ordinal As Integer) As String
            Dim valor As Object = Inner.GetValue(ordinal)
            If Not TypeOf valor Is String Then
                Throw New InvalidCastException("Column " & ordinal & " is not text.")
            End If
            Return CStr(valor)
        End Function

    End Class

    Friend NotInheritable Class OleDbDataAdapter

        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.Preparar()).Fill(dataTable)
        End Function

    End Class

End Namespace
