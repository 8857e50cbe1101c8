' Stand-in for System.Data.OleDb's OleDbConnection, which Mono does not implement: it opens the
' Access file that the Jet connection string names as an SQLite database through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class OleDbConnection

        Friend ReadOnly Inner As SqliteConnection

        Public Sub New()
            Me.New("")
        End Sub

        Public Sub New(ByVal connectionString As String)
            Inner = New SqliteConnection()
            If connectionString <> "" Then
                Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = connectionString}
                Dim fichero As String = CStr(builder("Data Source"))
                Dim carpeta As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If carpeta Is Nothing Then carpeta = AppDomain.CurrentDomain.BaseDirectory
                fichero = fichero.Replace("|DataDirectory|", carpeta).Replace("\"c, IO.Path.DirectorySeparatorChar)
                ' Jet refuses a file that does not exist, so SQLite may not create one.
                Inner.ConnectionString = "Data Source=" & fichero & ";FailIfMissing=True"
            End If
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

    End Class

End Namespace
